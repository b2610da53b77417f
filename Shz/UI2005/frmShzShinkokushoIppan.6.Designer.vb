Partial Public Class frmShzShinkokushoIppan
    Inherits frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtSasihikinofuzeigaku
        '
        Me.txtSasihikinofuzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSasihikinofuzeigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtSasihikinofuzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikinofuzeigaku.TabIndex = 13
        Me.txtSasihikinofuzeigaku.TabStop = False
        Me.txtSasihikinofuzeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSasihikinofuzeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSasihikinofuzeigaku.Value = Nothing
        '
        'txtTyukannofuKanpuJotoWarigaku
        '
        Me.txtTyukannofuKanpuJotoWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTyukannofuKanpuJotoWarigaku.CalculateValue = CType(0, Long)
        Me.txtTyukannofuKanpuJotoWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtTyukannofuKanpuJotoWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTyukannofuKanpuJotoWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannofuKanpuJotoWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannofuKanpuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTyukannofuKanpuJotoWarigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannofuKanpuJotoWarigaku.Location = New System.Drawing.Point(216, 664)
        Me.txtTyukannofuKanpuJotoWarigaku.MaxValue = CType(99999999999999, Long)
        Me.txtTyukannofuKanpuJotoWarigaku.MinValue = CType(-9999999999999, Long)
        Me.txtTyukannofuKanpuJotoWarigaku.Name = "txtTyukannofuKanpuJotoWarigaku"
        Me.txtTyukannofuKanpuJotoWarigaku.ReadOnly = True
        Me.txtTyukannofuKanpuJotoWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTyukannofuKanpuJotoWarigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtTyukannofuKanpuJotoWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannofuKanpuJotoWarigaku.TabIndex = 22
        Me.txtTyukannofuKanpuJotoWarigaku.TabStop = False
        Me.txtTyukannofuKanpuJotoWarigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTyukannofuKanpuJotoWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTyukannofuKanpuJotoWarigaku.Value = Nothing
        '
        'txtSasihikizeigaku2
        '
        Me.txtSasihikizeigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikizeigaku2.CalculateValue = CType(0, Long)
        Me.txtSasihikizeigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtSasihikizeigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikizeigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikizeigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikizeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSasihikizeigaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikizeigaku2.Location = New System.Drawing.Point(216, 524)
        Me.txtSasihikizeigaku2.MaxValue = CType(99999999999999, Long)
        Me.txtSasihikizeigaku2.MinValue = CType(-9999999999999, Long)
        Me.txtSasihikizeigaku2.Name = "txtSasihikizeigaku2"
        Me.txtSasihikizeigaku2.ReadOnly = True
        Me.txtSasihikizeigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSasihikizeigaku2.Size = New System.Drawing.Size(160, 21)
        Me.txtSasihikizeigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikizeigaku2.TabIndex = 17
        Me.txtSasihikizeigaku2.TabStop = False
        Me.txtSasihikizeigaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSasihikizeigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSasihikizeigaku2.Value = Nothing
        '
        'txtNozeigaku
        '
        Me.txtNozeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNozeigaku.CalculateValue = CType(0, Long)
        Me.txtNozeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNozeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNozeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNozeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNozeigaku.Location = New System.Drawing.Point(216, 582)
        Me.txtNozeigaku.MaxValue = CType(99999999999999, Long)
        Me.txtNozeigaku.MinValue = CType(-9999999999999, Long)
        Me.txtNozeigaku.Name = "txtNozeigaku"
        Me.txtNozeigaku.ReadOnly = True
        Me.txtNozeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtNozeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeigaku.TabIndex = 19
        Me.txtNozeigaku.TabStop = False
        Me.txtNozeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNozeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNozeigaku.Value = Nothing
        '
        'txtNofuJotoWarigaku
        '
        Me.txtNofuJotoWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuJotoWarigaku.CalculateValue = CType(0, Long)
        Me.txtNofuJotoWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNofuJotoWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuJotoWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuJotoWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuJotoWarigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuJotoWarigaku.Location = New System.Drawing.Point(216, 635)
        Me.txtNofuJotoWarigaku.MaxValue = CType(99999999999999, Long)
        Me.txtNofuJotoWarigaku.MinValue = CType(-9999999999999, Long)
        Me.txtNofuJotoWarigaku.Name = "txtNofuJotoWarigaku"
        Me.txtNofuJotoWarigaku.ReadOnly = True
        Me.txtNofuJotoWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofuJotoWarigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtNofuJotoWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuJotoWarigaku.TabIndex = 21
        Me.txtNofuJotoWarigaku.TabStop = False
        Me.txtNofuJotoWarigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNofuJotoWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuJotoWarigaku.Value = Nothing
        '
        'txtSasihikinofuJotoWarigaku
        '
        Me.txtSasihikinofuJotoWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikinofuJotoWarigaku.CalculateValue = CType(0, Long)
        Me.txtSasihikinofuJotoWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtSasihikinofuJotoWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikinofuJotoWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikinofuJotoWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikinofuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSasihikinofuJotoWarigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikinofuJotoWarigaku.Location = New System.Drawing.Point(216, 722)
        Me.txtSasihikinofuJotoWarigaku.MaxValue = CType(99999999999999, Long)
        Me.txtSasihikinofuJotoWarigaku.MinValue = CType(-9999999999999, Long)
        Me.txtSasihikinofuJotoWarigaku.Name = "txtSasihikinofuJotoWarigaku"
        Me.txtSasihikinofuJotoWarigaku.ReadOnly = True
        Me.txtSasihikinofuJotoWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSasihikinofuJotoWarigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtSasihikinofuJotoWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikinofuJotoWarigaku.TabIndex = 24
        Me.txtSasihikinofuJotoWarigaku.TabStop = False
        Me.txtSasihikinofuJotoWarigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSasihikinofuJotoWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSasihikinofuJotoWarigaku.Value = Nothing
        '
        'txtTyukannofuJotoWarigaku
        '
        Me.txtTyukannofuJotoWarigaku.CalculateValue = CType(0, Long)
        Me.txtTyukannofuJotoWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtTyukannofuJotoWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannofuJotoWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannofuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTyukannofuJotoWarigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannofuJotoWarigaku.Location = New System.Drawing.Point(216, 608)
        Me.txtTyukannofuJotoWarigaku.MaxValue = CType(99999999999999, Long)
        Me.txtTyukannofuJotoWarigaku.MinValue = CType(-9999999999999, Long)
        Me.txtTyukannofuJotoWarigaku.Name = "txtTyukannofuJotoWarigaku"
        Me.txtTyukannofuJotoWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTyukannofuJotoWarigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtTyukannofuJotoWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannofuJotoWarigaku.TabIndex = 20
        Me.txtTyukannofuJotoWarigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTyukannofuJotoWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTyukannofuJotoWarigaku.Value = Nothing
        '
        'txtKikakuteiJotoWarigaku
        '
        Me.txtKikakuteiJotoWarigaku.CalculateValue = CType(0, Long)
        Me.txtKikakuteiJotoWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKikakuteiJotoWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKikakuteiJotoWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKikakuteiJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKikakuteiJotoWarigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKikakuteiJotoWarigaku.Location = New System.Drawing.Point(216, 693)
        Me.txtKikakuteiJotoWarigaku.MaxValue = CType(99999999999999, Long)
        Me.txtKikakuteiJotoWarigaku.MinValue = CType(-9999999999999, Long)
        Me.txtKikakuteiJotoWarigaku.Name = "txtKikakuteiJotoWarigaku"
        Me.txtKikakuteiJotoWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKikakuteiJotoWarigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtKikakuteiJotoWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKikakuteiJotoWarigaku.TabIndex = 23
        Me.txtKikakuteiJotoWarigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKikakuteiJotoWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKikakuteiJotoWarigaku.Value = Nothing
        '
        'txtKanpugaku
        '
        Me.txtKanpugaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanpugaku.CalculateValue = CType(0, Long)
        Me.txtKanpugaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKanpugaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanpugaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKanpugaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanpugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanpugaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKanpugaku.Location = New System.Drawing.Point(216, 552)
        Me.txtKanpugaku.MaxValue = CType(99999999999999, Long)
        Me.txtKanpugaku.MinValue = CType(-9999999999999, Long)
        Me.txtKanpugaku.Name = "txtKanpugaku"
        Me.txtKanpugaku.ReadOnly = True
        Me.txtKanpugaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanpugaku.Size = New System.Drawing.Size(160, 21)
        Me.txtKanpugaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanpugaku.TabIndex = 18
        Me.txtKanpugaku.TabStop = False
        Me.txtKanpugaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKanpugaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanpugaku.Value = Nothing
        '
        'txtKojofusokukanpuzeigaku2
        '
        Me.txtKojofusokukanpuzeigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojofusokukanpuzeigaku2.CalculateValue = CType(0, Long)
        Me.txtKojofusokukanpuzeigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKojofusokukanpuzeigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojofusokukanpuzeigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojofusokukanpuzeigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojofusokukanpuzeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojofusokukanpuzeigaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojofusokukanpuzeigaku2.Location = New System.Drawing.Point(216, 495)
        Me.txtKojofusokukanpuzeigaku2.MaxValue = CType(99999999999999, Long)
        Me.txtKojofusokukanpuzeigaku2.MinValue = CType(-9999999999999, Long)
        Me.txtKojofusokukanpuzeigaku2.Name = "txtKojofusokukanpuzeigaku2"
        Me.txtKojofusokukanpuzeigaku2.ReadOnly = True
        Me.txtKojofusokukanpuzeigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojofusokukanpuzeigaku2.Size = New System.Drawing.Size(160, 21)
        Me.txtKojofusokukanpuzeigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojofusokukanpuzeigaku2.TabIndex = 16
        Me.txtKojofusokukanpuzeigaku2.TabStop = False
        Me.txtKojofusokukanpuzeigaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojofusokukanpuzeigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojofusokukanpuzeigaku2.Value = Nothing
        '
        'txtTyukannofukanpuzeigaku
        '
        Me.txtTyukannofukanpuzeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTyukannofukanpuzeigaku.CalculateValue = CType(0, Long)
        Me.txtTyukannofukanpuzeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtTyukannofukanpuzeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTyukannofukanpuzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannofukanpuzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannofukanpuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTyukannofukanpuzeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannofukanpuzeigaku.Location = New System.Drawing.Point(216, 336)
        Me.txtTyukannofukanpuzeigaku.MaxValue = CType(99999999999999, Long)
        Me.txtTyukannofukanpuzeigaku.MinValue = CType(-9999999999999, Long)
        Me.txtTyukannofukanpuzeigaku.Name = "txtTyukannofukanpuzeigaku"
        Me.txtTyukannofukanpuzeigaku.ReadOnly = True
        Me.txtTyukannofukanpuzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTyukannofukanpuzeigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtTyukannofukanpuzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannofukanpuzeigaku.TabIndex = 11
        Me.txtTyukannofukanpuzeigaku.TabStop = False
        Me.txtTyukannofukanpuzeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTyukannofukanpuzeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTyukannofukanpuzeigaku.Value = Nothing
        '
        'txtNofuzeigaku
        '
        Me.txtNofuzeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuzeigaku.CalculateValue = CType(0, Long)
        Me.txtNofuzeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNofuzeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuzeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuzeigaku.Location = New System.Drawing.Point(216, 307)
        Me.txtNofuzeigaku.MaxValue = CType(99999999999999, Long)
        Me.txtNofuzeigaku.MinValue = CType(-9999999999999, Long)
        Me.txtNofuzeigaku.Name = "txtNofuzeigaku"
        Me.txtNofuzeigaku.ReadOnly = True
        Me.txtNofuzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofuzeigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtNofuzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuzeigaku.TabIndex = 10
        Me.txtNofuzeigaku.TabStop = False
        Me.txtNofuzeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNofuzeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuzeigaku.Value = Nothing
        '
        'txtTyukannofuzeigaku
        '
        Me.txtTyukannofuzeigaku.CalculateValue = CType(0, Long)
        Me.txtTyukannofuzeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtTyukannofuzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannofuzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannofuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTyukannofuzeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannofuzeigaku.Location = New System.Drawing.Point(216, 280)
        Me.txtTyukannofuzeigaku.MaxValue = CType(99999999999999, Long)
        Me.txtTyukannofuzeigaku.MinValue = CType(-9999999999999, Long)
        Me.txtTyukannofuzeigaku.Name = "txtTyukannofuzeigaku"
        Me.txtTyukannofuzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTyukannofuzeigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtTyukannofuzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannofuzeigaku.TabIndex = 9
        Me.txtTyukannofuzeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTyukannofuzeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTyukannofuzeigaku.Value = Nothing
        '
        'txtSasihikizeigaku1
        '
        Me.txtSasihikizeigaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikizeigaku1.CalculateValue = CType(0, Long)
        Me.txtSasihikizeigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtSasihikizeigaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikizeigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikizeigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikizeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSasihikizeigaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikizeigaku1.Location = New System.Drawing.Point(216, 254)
        Me.txtSasihikizeigaku1.MaxValue = CType(99999999999999, Long)
        Me.txtSasihikizeigaku1.MinValue = CType(-9999999999999, Long)
        Me.txtSasihikizeigaku1.Name = "txtSasihikizeigaku1"
        Me.txtSasihikizeigaku1.ReadOnly = True
        Me.txtSasihikizeigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSasihikizeigaku1.Size = New System.Drawing.Size(160, 21)
        Me.txtSasihikizeigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikizeigaku1.TabIndex = 8
        Me.txtSasihikizeigaku1.TabStop = False
        Me.txtSasihikizeigaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSasihikizeigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSasihikizeigaku1.Value = Nothing
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine44.Location = New System.Drawing.Point(208, 717)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine44.TabIndex = 1351
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine43.Location = New System.Drawing.Point(208, 659)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine43.TabIndex = 1350
        Me.JalnorexLine43.TabStop = False
    End Sub
End Class
