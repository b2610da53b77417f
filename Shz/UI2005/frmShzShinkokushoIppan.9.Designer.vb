Partial Public Class frmShzShinkokushoIppan
    Inherits frmShzTreePageBase


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        Dim Appearance366 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance367 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance368 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance369 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance370 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance371 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance372 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance373 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance374 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance375 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance376 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance377 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance378 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance379 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance380 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance381 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance382 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance383 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance384 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblNo10
        '
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo10.Size = New System.Drawing.Size(25, 25)
        Me.lblNo10.TabIndex = 1227
        Me.lblNo10.Text = "⑩"
        '
        'lblTyukannofuzeigaku
        '
        Appearance366.BorderColor = System.Drawing.Color.Black
        Appearance366.TextHAlignAsString = "Center"
        Appearance366.TextVAlignAsString = "Middle"
        Me.lblTyukannofuzeigaku.Appearance = Appearance366
        Me.lblTyukannofuzeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTyukannofuzeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTyukannofuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTyukannofuzeigaku.JustifyFull = True
        Me.lblTyukannofuzeigaku.JustifyPaddingLeft = 10
        Me.lblTyukannofuzeigaku.JustifyPaddingRight = 10
        Me.lblTyukannofuzeigaku.Location = New System.Drawing.Point(5, 278)
        Me.lblTyukannofuzeigaku.Name = "lblTyukannofuzeigaku"
        Me.lblTyukannofuzeigaku.Size = New System.Drawing.Size(180, 25)
        Me.lblTyukannofuzeigaku.TabIndex = 1226
        Me.lblTyukannofuzeigaku.Text = "中間納付税額"
        '
        'lblBango8
        '
        Appearance367.BorderColor = System.Drawing.Color.Black
        Appearance367.TextHAlignAsString = "Center"
        Appearance367.TextVAlignAsString = "Middle"
        Me.lblBango8.Appearance = Appearance367
        Me.lblBango8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango8.Location = New System.Drawing.Point(384, 249)
        Me.lblBango8.Name = "lblBango8"
        Me.lblBango8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango8.Size = New System.Drawing.Size(25, 30)
        Me.lblBango8.TabIndex = 1225
        Me.lblBango8.Text = "15"
        '
        'lblNo9
        '
        Appearance368.BorderColor = System.Drawing.Color.Black
        Appearance368.TextHAlignAsString = "Center"
        Appearance368.TextVAlignAsString = "Middle"
        Me.lblNo9.Appearance = Appearance368
        Me.lblNo9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.Location = New System.Drawing.Point(184, 249)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo9.Size = New System.Drawing.Size(25, 30)
        Me.lblNo9.TabIndex = 1222
        Me.lblNo9.Text = "⑨"
        '
        'lblSasihikizeigaku1
        '
        Appearance369.BorderColor = System.Drawing.Color.Black
        Appearance369.TextHAlignAsString = "Center"
        Appearance369.TextVAlignAsString = "Middle"
        Me.lblSasihikizeigaku1.Appearance = Appearance369
        Me.lblSasihikizeigaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSasihikizeigaku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSasihikizeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihikizeigaku1.JustifyPaddingLeft = 10
        Me.lblSasihikizeigaku1.JustifyPaddingRight = 10
        Me.lblSasihikizeigaku1.Location = New System.Drawing.Point(5, 249)
        Me.lblSasihikizeigaku1.Name = "lblSasihikizeigaku1"
        Me.lblSasihikizeigaku1.Size = New System.Drawing.Size(180, 30)
        Me.lblSasihikizeigaku1.TabIndex = 1221
        Me.lblSasihikizeigaku1.Text = "差　　 引　　 税 　　額　　(②＋③－⑦)"
        '
        'txtKojotaishoSirezeigaku
        '
        Me.txtKojotaishoSirezeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojotaishoSirezeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojotaishoSirezeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojotaishoSirezeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojotaishoSirezeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojotaishoSirezeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojotaishoSirezeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojotaishoSirezeigaku.Location = New System.Drawing.Point(216, 116)
        Me.txtKojotaishoSirezeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKojotaishoSirezeigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKojotaishoSirezeigaku.Name = "txtKojotaishoSirezeigaku"
        Me.txtKojotaishoSirezeigaku.ReadOnly = True
        Me.txtKojotaishoSirezeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojotaishoSirezeigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtKojotaishoSirezeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojotaishoSirezeigaku.TabIndex = 3
        Me.txtKojotaishoSirezeigaku.Value = Nothing
        '
        'txtKojokadaityoseizeigaku
        '
        Me.txtKojokadaityoseizeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojokadaityoseizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojokadaityoseizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojokadaityoseizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojokadaityoseizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojokadaityoseizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojokadaityoseizeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojokadaityoseizeigaku.Location = New System.Drawing.Point(216, 92)
        Me.txtKojokadaityoseizeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKojokadaityoseizeigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKojokadaityoseizeigaku.Name = "txtKojokadaityoseizeigaku"
        Me.txtKojokadaityoseizeigaku.ReadOnly = True
        Me.txtKojokadaityoseizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojokadaityoseizeigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtKojokadaityoseizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojokadaityoseizeigaku.TabIndex = 2
        Me.txtKojokadaityoseizeigaku.Value = Nothing
        '
        'txtSyohizeigaku
        '
        Me.txtSyohizeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSyohizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyohizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSyohizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSyohizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSyohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyohizeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSyohizeigaku.Location = New System.Drawing.Point(216, 68)
        Me.txtSyohizeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSyohizeigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSyohizeigaku.Name = "txtSyohizeigaku"
        Me.txtSyohizeigaku.ReadOnly = True
        Me.txtSyohizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSyohizeigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtSyohizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSyohizeigaku.TabIndex = 1
        Me.txtSyohizeigaku.Value = Nothing
        '
        'lblBango7
        '
        Appearance370.BorderColor = System.Drawing.Color.Black
        Appearance370.TextHAlignAsString = "Center"
        Appearance370.TextVAlignAsString = "Middle"
        Me.lblBango7.Appearance = Appearance370
        Me.lblBango7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango7.Location = New System.Drawing.Point(384, 220)
        Me.lblBango7.Name = "lblBango7"
        Me.lblBango7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango7.Size = New System.Drawing.Size(25, 30)
        Me.lblBango7.TabIndex = 1216
        Me.lblBango7.Text = "13"
        '
        'txtKojofusokukanpuzeigaku1
        '
        Me.txtKojofusokukanpuzeigaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojofusokukanpuzeigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojofusokukanpuzeigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojofusokukanpuzeigaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojofusokukanpuzeigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojofusokukanpuzeigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojofusokukanpuzeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojofusokukanpuzeigaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojofusokukanpuzeigaku1.Location = New System.Drawing.Point(216, 225)
        Me.txtKojofusokukanpuzeigaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKojofusokukanpuzeigaku1.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKojofusokukanpuzeigaku1.Name = "txtKojofusokukanpuzeigaku1"
        Me.txtKojofusokukanpuzeigaku1.ReadOnly = True
        Me.txtKojofusokukanpuzeigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojofusokukanpuzeigaku1.Size = New System.Drawing.Size(160, 21)
        Me.txtKojofusokukanpuzeigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojofusokukanpuzeigaku1.TabIndex = 7
        Me.txtKojofusokukanpuzeigaku1.TabStop = False
        Me.txtKojofusokukanpuzeigaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKojofusokukanpuzeigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojofusokukanpuzeigaku1.Value = Nothing
        '
        'lblNo8
        '
        Appearance371.BorderColor = System.Drawing.Color.Black
        Appearance371.TextHAlignAsString = "Center"
        Appearance371.TextVAlignAsString = "Middle"
        Me.lblNo8.Appearance = Appearance371
        Me.lblNo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo8.Location = New System.Drawing.Point(184, 220)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo8.Size = New System.Drawing.Size(25, 30)
        Me.lblNo8.TabIndex = 1213
        Me.lblNo8.Text = "⑧"
        '
        'lblKojofusokukanpuzeigaku1
        '
        Appearance372.BorderColor = System.Drawing.Color.Black
        Appearance372.TextHAlignAsString = "Center"
        Appearance372.TextVAlignAsString = "Middle"
        Me.lblKojofusokukanpuzeigaku1.Appearance = Appearance372
        Me.lblKojofusokukanpuzeigaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojofusokukanpuzeigaku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojofusokukanpuzeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojofusokukanpuzeigaku1.JustifyPaddingLeft = 10
        Me.lblKojofusokukanpuzeigaku1.JustifyPaddingRight = 10
        Me.lblKojofusokukanpuzeigaku1.Location = New System.Drawing.Point(5, 220)
        Me.lblKojofusokukanpuzeigaku1.Name = "lblKojofusokukanpuzeigaku1"
        Me.lblKojofusokukanpuzeigaku1.Size = New System.Drawing.Size(180, 30)
        Me.lblKojofusokukanpuzeigaku1.TabIndex = 1212
        Me.lblKojofusokukanpuzeigaku1.Text = "控 除 不 足 還 付 税 額　　(⑦－②－③)"
        '
        'txtKojozeigakuShokei
        '
        Me.txtKojozeigakuShokei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojozeigakuShokei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojozeigakuShokei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojozeigakuShokei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojozeigakuShokei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojozeigakuShokei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojozeigakuShokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojozeigakuShokei.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojozeigakuShokei.Location = New System.Drawing.Point(216, 196)
        Me.txtKojozeigakuShokei.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKojozeigakuShokei.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKojozeigakuShokei.Name = "txtKojozeigakuShokei"
        Me.txtKojozeigakuShokei.ReadOnly = True
        Me.txtKojozeigakuShokei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojozeigakuShokei.Size = New System.Drawing.Size(160, 21)
        Me.txtKojozeigakuShokei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojozeigakuShokei.TabIndex = 6
        Me.txtKojozeigakuShokei.TabStop = False
        Me.txtKojozeigakuShokei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKojozeigakuShokei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojozeigakuShokei.Value = Nothing
        '
        'lblNo7
        '
        Appearance373.BorderColor = System.Drawing.Color.Black
        Appearance373.TextHAlignAsString = "Center"
        Appearance373.TextVAlignAsString = "Middle"
        Me.lblNo7.Appearance = Appearance373
        Me.lblNo7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo7.Location = New System.Drawing.Point(184, 191)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo7.Size = New System.Drawing.Size(25, 30)
        Me.lblNo7.TabIndex = 1208
        Me.lblNo7.Text = "⑦"
        '
        'lblKojozeigakuShokei
        '
        Appearance374.BorderColor = System.Drawing.Color.Black
        Appearance374.TextHAlignAsString = "Center"
        Appearance374.TextVAlignAsString = "Middle"
        Me.lblKojozeigakuShokei.Appearance = Appearance374
        Me.lblKojozeigakuShokei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojozeigakuShokei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojozeigakuShokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojozeigakuShokei.JustifyPaddingLeft = 10
        Me.lblKojozeigakuShokei.JustifyPaddingRight = 10
        Me.lblKojozeigakuShokei.Location = New System.Drawing.Point(27, 191)
        Me.lblKojozeigakuShokei.Name = "lblKojozeigakuShokei"
        Me.lblKojozeigakuShokei.Size = New System.Drawing.Size(158, 30)
        Me.lblKojozeigakuShokei.TabIndex = 1207
        Me.lblKojozeigakuShokei.Text = "控　除　税　額　小　計　(④＋⑤＋⑥)"
        '
        'lblBango6
        '
        Appearance375.BorderColor = System.Drawing.Color.Black
        Appearance375.TextHAlignAsString = "Center"
        Appearance375.TextVAlignAsString = "Middle"
        Me.lblBango6.Appearance = Appearance375
        Me.lblBango6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango6.Location = New System.Drawing.Point(384, 167)
        Me.lblBango6.Name = "lblBango6"
        Me.lblBango6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango6.Size = New System.Drawing.Size(25, 25)
        Me.lblBango6.TabIndex = 1206
        Me.lblBango6.Text = "10"
        '
        'txtKasidaore
        '
        Me.txtKasidaore.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasidaore.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKasidaore.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasidaore.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasidaore.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasidaore.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasidaore.Location = New System.Drawing.Point(216, 169)
        Me.txtKasidaore.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKasidaore.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKasidaore.Name = "txtKasidaore"
        Me.txtKasidaore.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasidaore.Size = New System.Drawing.Size(160, 21)
        Me.txtKasidaore.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasidaore.TabIndex = 5
        Me.txtKasidaore.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKasidaore.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasidaore.Value = Nothing
        '
        'lblNo6
        '
        Appearance376.BorderColor = System.Drawing.Color.Black
        Appearance376.TextHAlignAsString = "Center"
        Appearance376.TextVAlignAsString = "Middle"
        Me.lblNo6.Appearance = Appearance376
        Me.lblNo6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo6.Location = New System.Drawing.Point(184, 167)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo6.Size = New System.Drawing.Size(25, 25)
        Me.lblNo6.TabIndex = 1203
        Me.lblNo6.Text = "⑥"
        '
        'lblKasidaore
        '
        Appearance377.BorderColor = System.Drawing.Color.Black
        Appearance377.TextHAlignAsString = "Center"
        Appearance377.TextVAlignAsString = "Middle"
        Me.lblKasidaore.Appearance = Appearance377
        Me.lblKasidaore.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKasidaore.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKasidaore.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasidaore.JustifyFull = True
        Me.lblKasidaore.JustifyPaddingLeft = 5
        Me.lblKasidaore.JustifyPaddingRight = 5
        Me.lblKasidaore.Location = New System.Drawing.Point(27, 167)
        Me.lblKasidaore.Name = "lblKasidaore"
        Me.lblKasidaore.Size = New System.Drawing.Size(158, 25)
        Me.lblKasidaore.TabIndex = 1202
        Me.lblKasidaore.Text = "貸倒れに係る税額"
        '
        'lblBango5
        '
        Appearance378.BorderColor = System.Drawing.Color.Black
        Appearance378.TextHAlignAsString = "Center"
        Appearance378.TextVAlignAsString = "Middle"
        Me.lblBango5.Appearance = Appearance378
        Me.lblBango5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango5.Location = New System.Drawing.Point(384, 138)
        Me.lblBango5.Name = "lblBango5"
        Me.lblBango5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango5.Size = New System.Drawing.Size(25, 30)
        Me.lblBango5.TabIndex = 1201
        Me.lblBango5.Text = "09"
        '
        'txtHenkanTaika
        '
        Me.txtHenkanTaika.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHenkanTaika.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtHenkanTaika.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHenkanTaika.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHenkanTaika.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHenkanTaika.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHenkanTaika.Location = New System.Drawing.Point(216, 143)
        Me.txtHenkanTaika.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtHenkanTaika.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtHenkanTaika.Name = "txtHenkanTaika"
        Me.txtHenkanTaika.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.CommitValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHenkanTaika.Size = New System.Drawing.Size(160, 21)
        Me.txtHenkanTaika.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHenkanTaika.TabIndex = 4
        Me.txtHenkanTaika.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtHenkanTaika.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHenkanTaika.Value = Nothing
        '
        'lblNo5
        '
        Appearance379.BorderColor = System.Drawing.Color.Black
        Appearance379.TextHAlignAsString = "Center"
        Appearance379.TextVAlignAsString = "Middle"
        Me.lblNo5.Appearance = Appearance379
        Me.lblNo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo5.Location = New System.Drawing.Point(184, 138)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo5.Size = New System.Drawing.Size(25, 30)
        Me.lblNo5.TabIndex = 1198
        Me.lblNo5.Text = "⑤"
        '
        'lblHenkanTaika
        '
        Appearance380.BorderColor = System.Drawing.Color.Black
        Appearance380.TextHAlignAsString = "Center"
        Appearance380.TextVAlignAsString = "Middle"
        Me.lblHenkanTaika.Appearance = Appearance380
        Me.lblHenkanTaika.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHenkanTaika.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHenkanTaika.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHenkanTaika.JustifyPaddingLeft = 10
        Me.lblHenkanTaika.JustifyPaddingRight = 10
        Me.lblHenkanTaika.Location = New System.Drawing.Point(27, 138)
        Me.lblHenkanTaika.Name = "lblHenkanTaika"
        Me.lblHenkanTaika.Size = New System.Drawing.Size(158, 30)
        Me.lblHenkanTaika.TabIndex = 1197
        Me.lblHenkanTaika.Text = "返　還　等　対　価　　　　に　係　る　税　額"
        '
        'lblKojogaku
        '
        Appearance381.BorderColor = System.Drawing.Color.Black
        Appearance381.TextHAlignAsString = "Center"
        Appearance381.TextVAlignAsString = "Middle"
        Me.lblKojogaku.Appearance = Appearance381
        Me.lblKojogaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojogaku.Location = New System.Drawing.Point(5, 114)
        Me.lblKojogaku.Name = "lblKojogaku"
        Me.lblKojogaku.Size = New System.Drawing.Size(23, 107)
        Me.lblKojogaku.TabIndex = 1196
        Me.lblKojogaku.Text = "控" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'lblBango4
        '
        Appearance382.BorderColor = System.Drawing.Color.Black
        Appearance382.TextHAlignAsString = "Center"
        Appearance382.TextVAlignAsString = "Middle"
        Me.lblBango4.Appearance = Appearance382
        Me.lblBango4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango4.Location = New System.Drawing.Point(384, 114)
        Me.lblBango4.Name = "lblBango4"
        Me.lblBango4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango4.Size = New System.Drawing.Size(25, 25)
        Me.lblBango4.TabIndex = 909
        Me.lblBango4.Text = "08"
        '
        'lblNo4
        '
        Appearance383.BorderColor = System.Drawing.Color.Black
        Appearance383.TextHAlignAsString = "Center"
        Appearance383.TextVAlignAsString = "Middle"
        Me.lblNo4.Appearance = Appearance383
        Me.lblNo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo4.Location = New System.Drawing.Point(184, 114)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo4.Size = New System.Drawing.Size(25, 25)
        Me.lblNo4.TabIndex = 906
        Me.lblNo4.Text = "④"
        '
        'lblKojotaishoSirezeigaku
        '
        Appearance384.BorderColor = System.Drawing.Color.Black
        Appearance384.TextHAlignAsString = "Center"
        Appearance384.TextVAlignAsString = "Middle"
        Me.lblKojotaishoSirezeigaku.Appearance = Appearance384
        Me.lblKojotaishoSirezeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojotaishoSirezeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojotaishoSirezeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojotaishoSirezeigaku.JustifyFull = True
        Me.lblKojotaishoSirezeigaku.JustifyPaddingLeft = 5
        Me.lblKojotaishoSirezeigaku.JustifyPaddingRight = 5

    End Sub

End Class
