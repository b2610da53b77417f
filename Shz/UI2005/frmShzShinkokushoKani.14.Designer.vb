Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzShinkokushoKani
    Inherits frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine6)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel1)
        Me.JalnorexPanel2.Controls.Add(Me.lblKazeihyojungaku1)
        Me.JalnorexPanel2.Controls.Add(Me.lblShohizeiKeisan)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine4)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine11)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine10)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine9)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine8)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine7)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine5)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine56)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine17)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine20)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine21)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine33)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine34)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine35)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine22)
        Me.JalnorexPanel2.Location = New System.Drawing.Point(8, 461)
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(415, 744)
        Me.JalnorexPanel2.TabIndex = 6
        '
        'txtHenkanTaika
        '
        Me.txtHenkanTaika.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHenkanTaika.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHenkanTaika.ClearAction = GrapeCity.Win.Input.ClearAction.ResetCurrent
        Me.txtHenkanTaika.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHenkanTaika.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHenkanTaika.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHenkanTaika.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHenkanTaika.Location = New System.Drawing.Point(216, 143)
        Me.txtHenkanTaika.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtHenkanTaika.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtHenkanTaika.Name = "txtHenkanTaika"
        Me.txtHenkanTaika.ReadOnly = True
        Me.txtHenkanTaika.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHenkanTaika.Size = New System.Drawing.Size(160, 21)
        Me.txtHenkanTaika.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHenkanTaika.TabIndex = 4
        Me.txtHenkanTaika.Value = Nothing
        '
        'txtTyukannofuKanpuJotoWarigaku
        '
        Me.txtTyukannofuKanpuJotoWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTyukannofuKanpuJotoWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTyukannofuKanpuJotoWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetCurrent
        Me.txtTyukannofuKanpuJotoWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTyukannofuKanpuJotoWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannofuKanpuJotoWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannofuKanpuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTyukannofuKanpuJotoWarigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannofuKanpuJotoWarigaku.Location = New System.Drawing.Point(216, 654)
        Me.txtTyukannofuKanpuJotoWarigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTyukannofuKanpuJotoWarigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtTyukannofuKanpuJotoWarigaku.Name = "txtTyukannofuKanpuJotoWarigaku"
        Me.txtTyukannofuKanpuJotoWarigaku.ReadOnly = True
        Me.txtTyukannofuKanpuJotoWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTyukannofuKanpuJotoWarigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtTyukannofuKanpuJotoWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannofuKanpuJotoWarigaku.TabIndex = 22
        Me.txtTyukannofuKanpuJotoWarigaku.TabStop = False
        Me.txtTyukannofuKanpuJotoWarigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTyukannofuKanpuJotoWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTyukannofuKanpuJotoWarigaku.Value = Nothing
        '
        'txtSasihikizeigaku2
        '
        Me.txtSasihikizeigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikizeigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSasihikizeigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ResetCurrent
        Me.txtSasihikizeigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikizeigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikizeigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikizeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSasihikizeigaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikizeigaku2.Location = New System.Drawing.Point(216, 514)
        Me.txtSasihikizeigaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSasihikizeigaku2.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSasihikizeigaku2.Name = "txtSasihikizeigaku2"
        Me.txtSasihikizeigaku2.ReadOnly = True
        Me.txtSasihikizeigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSasihikizeigaku2.Size = New System.Drawing.Size(160, 21)
        Me.txtSasihikizeigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikizeigaku2.TabIndex = 17
        Me.txtSasihikizeigaku2.TabStop = False
        Me.txtSasihikizeigaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSasihikizeigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSasihikizeigaku2.Value = Nothing
        '
        'txtNozeigaku
        '
        Me.txtNozeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNozeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNozeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetCurrent
        Me.txtNozeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNozeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNozeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNozeigaku.Location = New System.Drawing.Point(216, 572)
        Me.txtNozeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNozeigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtNozeigaku.Name = "txtNozeigaku"
        Me.txtNozeigaku.ReadOnly = True
        Me.txtNozeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtNozeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeigaku.TabIndex = 19
        Me.txtNozeigaku.TabStop = False
        Me.txtNozeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNozeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNozeigaku.Value = Nothing
        '
        'txtNofuJotoWarigaku
        '
        Me.txtNofuJotoWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuJotoWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuJotoWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetCurrent
        Me.txtNofuJotoWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuJotoWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuJotoWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuJotoWarigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuJotoWarigaku.Location = New System.Drawing.Point(216, 625)
        Me.txtNofuJotoWarigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNofuJotoWarigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtNofuJotoWarigaku.Name = "txtNofuJotoWarigaku"
        Me.txtNofuJotoWarigaku.ReadOnly = True
        Me.txtNofuJotoWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofuJotoWarigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtNofuJotoWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuJotoWarigaku.TabIndex = 21
        Me.txtNofuJotoWarigaku.TabStop = False
        Me.txtNofuJotoWarigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNofuJotoWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuJotoWarigaku.Value = Nothing
        '
        'txtSasihikinofuJotoWarigaku
        '
        Me.txtSasihikinofuJotoWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikinofuJotoWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSasihikinofuJotoWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetCurrent
        Me.txtSasihikinofuJotoWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikinofuJotoWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikinofuJotoWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikinofuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSasihikinofuJotoWarigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikinofuJotoWarigaku.Location = New System.Drawing.Point(216, 712)
        Me.txtSasihikinofuJotoWarigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSasihikinofuJotoWarigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSasihikinofuJotoWarigaku.Name = "txtSasihikinofuJotoWarigaku"
        Me.txtSasihikinofuJotoWarigaku.ReadOnly = True
        Me.txtSasihikinofuJotoWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSasihikinofuJotoWarigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtSasihikinofuJotoWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikinofuJotoWarigaku.TabIndex = 24
        Me.txtSasihikinofuJotoWarigaku.TabStop = False
        Me.txtSasihikinofuJotoWarigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSasihikinofuJotoWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSasihikinofuJotoWarigaku.Value = Nothing
        '
        'txtSasihikinofuzeigaku
        '
        Me.txtSasihikinofuzeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikinofuzeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSasihikinofuzeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetCurrent
        Me.txtSasihikinofuzeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikinofuzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikinofuzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikinofuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSasihikinofuzeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikinofuzeigaku.Location = New System.Drawing.Point(216, 386)
        Me.txtSasihikinofuzeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSasihikinofuzeigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSasihikinofuzeigaku.Name = "txtSasihikinofuzeigaku"
        Me.txtSasihikinofuzeigaku.ReadOnly = True
        Me.txtSasihikinofuzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSasihikinofuzeigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtSasihikinofuzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikinofuzeigaku.TabIndex = 13
        Me.txtSasihikinofuzeigaku.TabStop = False
        Me.txtSasihikinofuzeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSasihikinofuzeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSasihikinofuzeigaku.Value = Nothing
        '
        'txtKijunkikanUriagedaka
        '
        Me.txtKijunkikanUriagedaka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKijunkikanUriagedaka.ClearAction = GrapeCity.Win.Input.ClearAction.ResetCurrent
        Me.txtKijunkikanUriagedaka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKijunkikanUriagedaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKijunkikanUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKijunkikanUriagedaka.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKijunkikanUriagedaka.Location = New System.Drawing.Point(216, 434)
        Me.txtKijunkikanUriagedaka.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKijunkikanUriagedaka.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKijunkikanUriagedaka.Name = "txtKijunkikanUriagedaka"
        Me.txtKijunkikanUriagedaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKijunkikanUriagedaka.Size = New System.Drawing.Size(160, 21)
        Me.txtKijunkikanUriagedaka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKijunkikanUriagedaka.TabIndex = 15
        Me.txtKijunkikanUriagedaka.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKijunkikanUriagedaka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKijunkikanUriagedaka.Value = Nothing
        '
        'lblKijunkikanUriagedaka
        '
        Appearance69.BorderColor = System.Drawing.Color.Black
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblKijunkikanUriagedaka.Appearance = Appearance69
        Me.lblKijunkikanUriagedaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKijunkikanUriagedaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKijunkikanUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKijunkikanUriagedaka.JustifyFull = True
        Me.lblKijunkikanUriagedaka.JustifyPaddingLeft = 10
        Me.lblKijunkikanUriagedaka.JustifyPaddingRight = 10
        Me.lblKijunkikanUriagedaka.Location = New System.Drawing.Point(5, 432)
        Me.lblKijunkikanUriagedaka.Name = "lblKijunkikanUriagedaka"
        Me.lblKijunkikanUriagedaka.Size = New System.Drawing.Size(180, 25)
        Me.lblKijunkikanUriagedaka.TabIndex = 1357
        Me.lblKijunkikanUriagedaka.Text = "基準期間の課税売上高"
        '
        'lblKazeikikanUriagedaka
        '
        Appearance70.BorderColor = System.Drawing.Color.Black
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblKazeikikanUriagedaka.Appearance = Appearance70
        Me.lblKazeikikanUriagedaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeikikanUriagedaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeikikanUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeikikanUriagedaka.JustifyFull = True
        Me.lblKazeikikanUriagedaka.JustifyPaddingLeft = 10
        Me.lblKazeikikanUriagedaka.JustifyPaddingRight = 10
        Me.lblKazeikikanUriagedaka.Location = New System.Drawing.Point(5, 408)
        Me.lblKazeikikanUriagedaka.Name = "lblKazeikikanUriagedaka"
        Me.lblKazeikikanUriagedaka.Size = New System.Drawing.Size(180, 25)
        Me.lblKazeikikanUriagedaka.TabIndex = 1356
        Me.lblKazeikikanUriagedaka.Text = "この課税期間の課税売上高"
        '
        'txtTyukannofuJotoWarigaku
        '
        Me.txtTyukannofuJotoWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTyukannofuJotoWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetCurrent
        Me.txtTyukannofuJotoWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannofuJotoWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannofuJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTyukannofuJotoWarigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannofuJotoWarigaku.Location = New System.Drawing.Point(216, 598)
        Me.txtTyukannofuJotoWarigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTyukannofuJotoWarigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtTyukannofuJotoWarigaku.Name = "txtTyukannofuJotoWarigaku"
        Me.txtTyukannofuJotoWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTyukannofuJotoWarigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtTyukannofuJotoWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannofuJotoWarigaku.TabIndex = 20
        Me.txtTyukannofuJotoWarigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTyukannofuJotoWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTyukannofuJotoWarigaku.Value = Nothing
        '
        'txtTyukannofukanpuzeigaku
        '
        Me.txtTyukannofukanpuzeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTyukannofukanpuzeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTyukannofukanpuzeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetCurrent
        Me.txtTyukannofukanpuzeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTyukannofukanpuzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannofukanpuzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannofukanpuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTyukannofukanpuzeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannofukanpuzeigaku.Location = New System.Drawing.Point(216, 336)
        Me.txtTyukannofukanpuzeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTyukannofukanpuzeigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtTyukannofukanpuzeigaku.Name = "txtTyukannofukanpuzeigaku"
        Me.txtTyukannofukanpuzeigaku.ReadOnly = True
        Me.txtTyukannofukanpuzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTyukannofukanpuzeigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtTyukannofukanpuzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannofukanpuzeigaku.TabIndex = 11
        Me.txtTyukannofukanpuzeigaku.TabStop = False
        Me.txtTyukannofukanpuzeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTyukannofukanpuzeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTyukannofukanpuzeigaku.Value = Nothing
        '
        'txtNofuzeigaku
        '
        Me.txtNofuzeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuzeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuzeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetCurrent
        Me.txtNofuzeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuzeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuzeigaku.Location = New System.Drawing.Point(216, 307)
        Me.txtNofuzeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNofuzeigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtNofuzeigaku.Name = "txtNofuzeigaku"
        Me.txtNofuzeigaku.ReadOnly = True
        Me.txtNofuzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofuzeigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtNofuzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuzeigaku.TabIndex = 10
        Me.txtNofuzeigaku.TabStop = False
        Me.txtNofuzeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNofuzeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuzeigaku.Value = Nothing
        '
        'txtTyukannozeigaku
        '
        Me.txtTyukannozeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTyukannozeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetCurrent
        Me.txtTyukannozeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannozeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannozeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTyukannozeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTyukannozeigaku.Location = New System.Drawing.Point(216, 280)
        Me.txtTyukannozeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTyukannozeigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtTyukannozeigaku.Name = "txtTyukannozeigaku"
        Me.txtTyukannozeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTyukannozeigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtTyukannozeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTyukannozeigaku.TabIndex = 9
        Me.txtTyukannozeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTyukannozeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTyukannozeigaku.Value = Nothing
        '
        'txtSasihikizeigaku1
        '
        Me.txtSasihikizeigaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikizeigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSasihikizeigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetCurrent
        Me.txtSasihikizeigaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikizeigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikizeigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikizeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSasihikizeigaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikizeigaku1.Location = New System.Drawing.Point(216, 254)
        Me.txtSasihikizeigaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    End Sub

End Class
