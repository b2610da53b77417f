Partial Public Class frmShzFuhyo2

    Inherits frmShzTreePageBase
#Region "画面を初期化する"

    '''<summary>
    '''3 コントロールです
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtKazeiUriageNomi
        '
        Me.txtKazeiUriageNomi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageNomi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageNomi.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKazeiUriageNomi.Location = New System.Drawing.Point(568, 554)
        Me.txtKazeiUriageNomi.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageNomi.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageNomi.Name = "txtKazeiUriageNomi"
        Me.txtKazeiUriageNomi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.CancelButton})
        Me.txtKazeiUriageNomi.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiUriageNomi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageNomi.TabIndex = 10
        Me.txtKazeiUriageNomi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageNomi.Value = Nothing
        '
        'txtSyohizeigakuTyoseigaku
        '
        Me.txtSyohizeigakuTyoseigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyohizeigakuTyoseigaku.ClearAction = GrapeCity.Win.Input.ClearAction.EntireData
        Me.txtSyohizeigakuTyoseigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSyohizeigakuTyoseigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtSyohizeigakuTyoseigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyohizeigakuTyoseigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSyohizeigakuTyoseigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSyohizeigakuTyoseigaku.Location = New System.Drawing.Point(568, 437)
        Me.txtSyohizeigakuTyoseigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSyohizeigakuTyoseigaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSyohizeigakuTyoseigaku.Name = "txtSyohizeigakuTyoseigaku"
        Me.txtSyohizeigakuTyoseigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.CancelButton})
        Me.txtSyohizeigakuTyoseigaku.Size = New System.Drawing.Size(160, 25)
        Me.txtSyohizeigakuTyoseigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtSyohizeigakuTyoseigaku.TabIndex = 9
        Me.txtSyohizeigakuTyoseigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSyohizeigakuTyoseigaku.Value = Nothing
        '
        'txtKazeikamotsuSyohizeigaku
        '
        Me.txtKazeikamotsuSyohizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeikamotsuSyohizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.EntireData
        Me.txtKazeikamotsuSyohizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeikamotsuSyohizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeikamotsuSyohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeikamotsuSyohizeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeikamotsuSyohizeigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKazeikamotsuSyohizeigaku.Location = New System.Drawing.Point(568, 398)
        Me.txtKazeikamotsuSyohizeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeikamotsuSyohizeigaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeikamotsuSyohizeigaku.Name = "txtKazeikamotsuSyohizeigaku"
        Me.txtKazeikamotsuSyohizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.CancelButton})
        Me.txtKazeikamotsuSyohizeigaku.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeikamotsuSyohizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeikamotsuSyohizeigaku.TabIndex = 8
        Me.txtKazeikamotsuSyohizeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeikamotsuSyohizeigaku.Value = Nothing
        '
        'txtHikazeiUriagedaka
        '
        Me.txtHikazeiUriagedaka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiUriagedaka.ClearAction = GrapeCity.Win.Input.ClearAction.EntireData
        Me.txtHikazeiUriagedaka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHikazeiUriagedaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikazeiUriagedaka.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHikazeiUriagedaka.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHikazeiUriagedaka.Location = New System.Drawing.Point(568, 204)
        Me.txtHikazeiUriagedaka.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtHikazeiUriagedaka.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtHikazeiUriagedaka.Name = "txtHikazeiUriagedaka"
        Me.txtHikazeiUriagedaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.CancelButton})
        Me.txtHikazeiUriagedaka.Size = New System.Drawing.Size(160, 25)
        Me.txtHikazeiUriagedaka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiUriagedaka.TabIndex = 4
        Me.txtHikazeiUriagedaka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikazeiUriagedaka.Value = Nothing
        '
        'txtHikazeiYushutsukin
        '
        Me.txtHikazeiYushutsukin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiYushutsukin.ClearAction = GrapeCity.Win.Input.ClearAction.EntireData
        Me.txtHikazeiYushutsukin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHikazeiYushutsukin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiYushutsukin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikazeiYushutsukin.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHikazeiYushutsukin.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHikazeiYushutsukin.Location = New System.Drawing.Point(568, 86)
        Me.txtHikazeiYushutsukin.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtHikazeiYushutsukin.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtHikazeiYushutsukin.Name = "txtHikazeiYushutsukin"
        Me.txtHikazeiYushutsukin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.CancelButton})
        Me.txtHikazeiYushutsukin.Size = New System.Drawing.Size(160, 25)
        Me.txtHikazeiYushutsukin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiYushutsukin.TabIndex = 3
        Me.txtHikazeiYushutsukin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikazeiYushutsukin.Value = Nothing
        '
        'txtMenzeiUriagegaku
        '
        Me.txtMenzeiUriagegaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMenzeiUriagegaku.ClearAction = GrapeCity.Win.Input.ClearAction.EntireData
        Me.txtMenzeiUriagegaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtMenzeiUriagegaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtMenzeiUriagegaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMenzeiUriagegaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtMenzeiUriagegaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtMenzeiUriagegaku.Location = New System.Drawing.Point(568, 47)
        Me.txtMenzeiUriagegaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtMenzeiUriagegaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtMenzeiUriagegaku.Name = "txtMenzeiUriagegaku"
        Me.txtMenzeiUriagegaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.CancelButton})
        Me.txtMenzeiUriagegaku.Size = New System.Drawing.Size(160, 25)
        Me.txtMenzeiUriagegaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtMenzeiUriagegaku.TabIndex = 2
        Me.txtMenzeiUriagegaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMenzeiUriagegaku.Value = Nothing
        '
        'txtKazeiUriageWariai
        '
        Me.txtKazeiUriageWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageWariai.ClearAction = GrapeCity.Win.Input.ClearAction.EntireData
        Me.txtKazeiUriageWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0", "")
        Me.txtKazeiUriageWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0", "")
        Me.txtKazeiUriageWariai.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKazeiUriageWariai.Location = New System.Drawing.Point(568, 281)
        Me.txtKazeiUriageWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtKazeiUriageWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageWariai.Name = "txtKazeiUriageWariai"
        Me.txtKazeiUriageWariai.ReadOnly = True
        Me.txtKazeiUriageWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.CancelButton})
        Me.txtKazeiUriageWariai.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiUriageWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageWariai.TabIndex = 5
        Me.txtKazeiUriageWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageWariai.Value = Nothing
        '
        'txtKazeiSyohizeigaku
        '
        Me.txtKazeiSyohizeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiSyohizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiSyohizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.EntireData
        Me.txtKazeiSyohizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiSyohizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiSyohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiSyohizeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiSyohizeigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKazeiSyohizeigaku.Location = New System.Drawing.Point(568, 359)
        Me.txtKazeiSyohizeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiSyohizeigaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiSyohizeigaku.Name = "txtKazeiSyohizeigaku"
        Me.txtKazeiSyohizeigaku.ReadOnly = True
        Me.txtKazeiSyohizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.CancelButton})
        Me.txtKazeiSyohizeigaku.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiSyohizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiSyohizeigaku.TabIndex = 7
        Me.txtKazeiSyohizeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiSyohizeigaku.Value = Nothing
        '
        'txtKazeiSiharaiTaika
        '
        Me.txtKazeiSiharaiTaika.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiSiharaiTaika.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiSiharaiTaika.ClearAction = GrapeCity.Win.Input.ClearAction.EntireData
        Me.txtKazeiSiharaiTaika.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiSiharaiTaika.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiSiharaiTaika.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiSiharaiTaika.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiSiharaiTaika.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKazeiSiharaiTaika.Location = New System.Drawing.Point(568, 320)
        Me.txtKazeiSiharaiTaika.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiSiharaiTaika.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiSiharaiTaika.Name = "txtKazeiSiharaiTaika"
        Me.txtKazeiSiharaiTaika.ReadOnly = True
        Me.txtKazeiSiharaiTaika.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.CancelButton})
        Me.txtKazeiSiharaiTaika.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiSiharaiTaika.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiSiharaiTaika.TabIndex = 6
        Me.txtKazeiSiharaiTaika.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiSiharaiTaika.Value = Nothing
        '
        'txtIkkatsuhaibunKojoKazeiSiirezeigaku
        '
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.EntireData
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.Location = New System.Drawing.Point(568, 671)
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.Name = "txtIkkatsuhaibunKojoKazeiSiirezeigaku"
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.ReadOnly = True
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.CancelButton})
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.Size = New System.Drawing.Size(160, 25)
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.TabIndex = 0
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.TabStop = False
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku.Value = Nothing
        '
        'txtKobetsuKojoKazeiSiirezeigaku
        '
        Me.txtKobetsuKojoKazeiSiirezeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKobetsuKojoKazeiSiirezeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsuKojoKazeiSiirezeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.EntireData
        Me.txtKobetsuKojoKazeiSiirezeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKobetsuKojoKazeiSiirezeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsuKojoKazeiSiirezeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsuKojoKazeiSiirezeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKobetsuKojoKazeiSiirezeigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKobetsuKojoKazeiSiirezeigaku.Location = New System.Drawing.Point(568, 632)
        Me.txtKobetsuKojoKazeiSiirezeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKobetsuKojoKazeiSiirezeigaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKobetsuKojoKazeiSiirezeigaku.Name = "txtKobetsuKojoKazeiSiirezeigaku"
        Me.txtKobetsuKojoKazeiSiirezeigaku.ReadOnly = True
        Me.txtKobetsuKojoKazeiSiirezeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.CancelButton})
        Me.txtKobetsuKojoKazeiSiirezeigaku.Size = New System.Drawing.Size(160, 25)
        Me.txtKobetsuKojoKazeiSiirezeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsuKojoKazeiSiirezeigaku.TabIndex = 0
        Me.txtKobetsuKojoKazeiSiirezeigaku.TabStop = False
        Me.txtKobetsuKojoKazeiSiirezeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKobetsuKojoKazeiSiirezeigaku.Value = Nothing
        '
        'txtKazeiSiirezeigakuGokei
        '
        Me.txtKazeiSiirezeigakuGokei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiSiirezeigakuGokei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiSiirezeigakuGokei.ClearAction = GrapeCity.Win.Input.ClearAction.EntireData
        Me.txtKazeiSiirezeigakuGokei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiSiirezeigakuGokei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiSiirezeigakuGokei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiSiirezeigakuGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiSiirezeigakuGokei.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiSiirezeigakuGokei.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKazeiSiirezeigakuGokei.Location = New System.Drawing.Point(568, 476)
        Me.txtKazeiSiirezeigakuGokei.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiSiirezeigakuGokei.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiSiirezeigakuGokei.Name = "txtKazeiSiirezeigakuGokei"
        Me.txtKazeiSiirezeigakuGokei.ReadOnly = True
        Me.txtKazeiSiirezeigakuGokei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.CancelButton})
        Me.txtKazeiSiirezeigakuGokei.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiSiirezeigakuGokei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiSiirezeigakuGokei.TabIndex = 0
        Me.txtKazeiSiirezeigakuGokei.TabStop = False
        Me.txtKazeiSiirezeigakuGokei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiSiirezeigakuGokei.Value = Nothing
        '
        'txtKazeiUriageWariai95over
        '
        Me.txtKazeiUriageWariai95over.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageWariai95over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageWariai95over.ClearAction = GrapeCity.Win.Input.ClearAction.EntireData
        Me.txtKazeiUriageWariai95over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageWariai95over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageWariai95over.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageWariai95over.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageWariai95over.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKazeiUriageWariai95over.Location = New System.Drawing.Point(568, 515)
        Me.txtKazeiUriageWariai95over.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageWariai95over.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageWariai95over.Name = "txtKazeiUriageWariai95over"
        Me.txtKazeiUriageWariai95over.ReadOnly = True
        Me.txtKazeiUriageWariai95over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.CancelButton})
        Me.txtKazeiUriageWariai95over.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiUriageWariai95over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageWariai95over.TabIndex = 0
        Me.txtKazeiUriageWariai95over.TabStop = False
        Me.txtKazeiUriageWariai95over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageWariai95over.Value = Nothing
        '
        'txtSisanJotoTaika
        '
        Me.txtSisanJotoTaika.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSisanJotoTaika.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSisanJotoTaika.ClearAction = GrapeCity.Win.Input.ClearAction.EntireData
        Me.txtSisanJotoTaika.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSisanJotoTaika.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSisanJotoTaika.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtSisanJotoTaika.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSisanJotoTaika.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSisanJotoTaika.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSisanJotoTaika.Location = New System.Drawing.Point(568, 241)
        Me.txtSisanJotoTaika.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSisanJotoTaika.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSisanJotoTaika.Name = "txtSisanJotoTaika"
        Me.txtSisanJotoTaika.ReadOnly = True
        Me.txtSisanJotoTaika.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.IgnoreReturn, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.CancelButton})
        Me.txtSisanJotoTaika.Size = New System.Drawing.Size(160, 25)
        Me.txtSisanJotoTaika.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtSisanJotoTaika.TabIndex = 0
        Me.txtSisanJotoTaika.TabStop = False
        Me.txtSisanJotoTaika.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSisanJotoTaika.Value = Nothing
        '
        'txtKazeiJotoTaika2
        '
        Me.txtKazeiJotoTaika2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiJotoTaika2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiJotoTaika2.ClearAction = GrapeCity.Win.Input.ClearAction.EntireData
        Me.txtKazeiJotoTaika2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiJotoTaika2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiJotoTaika2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiJotoTaika2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiJotoTaika2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
    End Sub

#End Region

End Class
