Partial Public Class frmShz8PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'lblUchiwakeKbn63P2
        '
        Me.lblUchiwakeKbn63P2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn63P2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn63P2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn63P2.JustifyFull = True
        Me.lblUchiwakeKbn63P2.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn63P2.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn63P2.Location = New System.Drawing.Point(30, 512)
        Me.lblUchiwakeKbn63P2.Name = "lblUchiwakeKbn63P2"
        Me.lblUchiwakeKbn63P2.Size = New System.Drawing.Size(59, 28)
        Me.lblUchiwakeKbn63P2.TabIndex = 1464
        Me.lblUchiwakeKbn63P2.Text = "６.３％分"
        Appearance189.BorderColor = System.Drawing.Color.Black
        Appearance189.TextHAlignAsString = "Center"
        Appearance189.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn4P2.Appearance = Appearance189
        Me.lblUchiwakeKbn4P2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn4P2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn4P2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn4P2.JustifyFull = True
        Me.lblUchiwakeKbn4P2.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn4P2.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn4P2.Location = New System.Drawing.Point(30, 485)
        Me.lblUchiwakeKbn4P2.Name = "lblUchiwakeKbn4P2"
        Me.lblUchiwakeKbn4P2.Size = New System.Drawing.Size(59, 28)
        Me.lblUchiwakeKbn4P2.TabIndex = 1461
        Me.lblUchiwakeKbn4P2.Text = "４％分"
        Appearance186.BorderColor = System.Drawing.Color.Black
        Appearance186.TextHAlignAsString = "Center"
        Appearance186.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn2.Appearance = Appearance186
        Me.lblUchiwakeKbn2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn2.JustifyFull = True
        Me.lblUchiwakeKbn2.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn2.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn2.Location = New System.Drawing.Point(30, 458)
        Me.lblUchiwakeKbn2.Name = "lblUchiwakeKbn2"
        Me.lblUchiwakeKbn2.Size = New System.Drawing.Size(59, 28)
        Me.lblUchiwakeKbn2.TabIndex = 1459
        Me.lblUchiwakeKbn2.Text = "区分"
        Appearance190.BorderColor = System.Drawing.Color.Black
        Appearance190.TextHAlignAsString = "Center"
        Appearance190.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn63P1.Appearance = Appearance190
        Me.lblUchiwakeKbn63P1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn63P1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn63P1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn63P1.JustifyFull = True
        Me.lblUchiwakeKbn63P1.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn63P1.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn63P1.Location = New System.Drawing.Point(30, 431)
        Me.lblUchiwakeKbn63P1.Name = "lblUchiwakeKbn63P1"
        Me.lblUchiwakeKbn63P1.Size = New System.Drawing.Size(59, 28)
        Me.lblUchiwakeKbn63P1.TabIndex = 1450
        Me.lblUchiwakeKbn63P1.Text = "６.３％分"
        Appearance181.BorderColor = System.Drawing.Color.Black
        Appearance181.TextHAlignAsString = "Center"
        Appearance181.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn4P1.Appearance = Appearance181
        Me.lblUchiwakeKbn4P1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn4P1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn4P1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn4P1.JustifyFull = True
        Me.lblUchiwakeKbn4P1.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn4P1.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn4P1.Location = New System.Drawing.Point(30, 404)
        Me.lblUchiwakeKbn4P1.Name = "lblUchiwakeKbn4P1"
        Me.lblUchiwakeKbn4P1.Size = New System.Drawing.Size(59, 28)
        Me.lblUchiwakeKbn4P1.TabIndex = 1445
        Me.lblUchiwakeKbn4P1.Text = "４％分"
        Appearance183.BorderColor = System.Drawing.Color.Black
        Appearance183.TextHAlignAsString = "Center"
        Appearance183.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn3P.Appearance = Appearance183
        Me.lblUchiwakeKbn3P.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn3P.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn3P.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn3P.JustifyFull = True
        Me.lblUchiwakeKbn3P.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn3P.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn3P.Location = New System.Drawing.Point(30, 377)
        Me.lblUchiwakeKbn3P.Name = "lblUchiwakeKbn3P"
        Me.lblUchiwakeKbn3P.Size = New System.Drawing.Size(59, 28)
        Me.lblUchiwakeKbn3P.TabIndex = 1426
        Me.lblUchiwakeKbn3P.Text = "３％分"
        Appearance178.BorderColor = System.Drawing.Color.Black
        Appearance178.TextHAlignAsString = "Center"
        Appearance178.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn1.Appearance = Appearance178
        Me.lblUchiwakeKbn1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn1.JustifyFull = True
        Me.lblUchiwakeKbn1.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn1.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn1.Location = New System.Drawing.Point(30, 350)
        Me.lblUchiwakeKbn1.Name = "lblUchiwakeKbn1"
        Me.lblUchiwakeKbn1.Size = New System.Drawing.Size(59, 28)
        Me.lblUchiwakeKbn1.TabIndex = 1423
        Me.lblUchiwakeKbn1.Text = "区分"
        Appearance174.BorderColor = System.Drawing.Color.Black
        Appearance174.TextHAlignAsString = "Center"
        Appearance174.TextVAlignAsString = "Middle"
        Me.lbl12Uchiwake.Appearance = Appearance174
        Me.lbl12Uchiwake.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl12Uchiwake.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl12Uchiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl12Uchiwake.Location = New System.Drawing.Point(5, 350)
        Me.lbl12Uchiwake.Name = "lbl12Uchiwake"
        Me.lbl12Uchiwake.Size = New System.Drawing.Size(26, 109)
        Me.lbl12Uchiwake.TabIndex = 1422
        Me.lbl12Uchiwake.Text = "①及び②の内訳"
        '
        'txtKazeiUriage5Kingaku
        '
        Me.txtKazeiUriage5Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage5Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage5Kingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage5Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage5Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage5Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage5Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage5Kingaku.Location = New System.Drawing.Point(103, 275)
        Me.txtKazeiUriage5Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage5Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage5Kingaku.Name = "txtKazeiUriage5Kingaku"
        Me.txtKazeiUriage5Kingaku.ReadOnly = True
        Me.txtKazeiUriage5Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage5Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage5Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage5Kingaku.TabIndex = 14
        Me.txtKazeiUriage5Kingaku.Value = Nothing
        Appearance155.BorderColor = System.Drawing.Color.Black
        Appearance155.TextHAlignAsString = "Right"
        Appearance155.TextVAlignAsString = "Middle"
        Me.lblSenYen5.Appearance = Appearance155
        Me.lblSenYen5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenYen5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen5.JustifyPaddingLeft = 10
        Me.lblSenYen5.JustifyPaddingRight = 10
        Me.lblSenYen5.Location = New System.Drawing.Point(96, 273)
        Me.lblSenYen5.Name = "lblSenYen5"
        Me.lblSenYen5.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen5.TabIndex = 1421
        Me.lblSenYen5.Text = "千円"
        '
        'txtKazeiUriage4Kingaku
        '
        Me.txtKazeiUriage4Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage4Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage4Kingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage4Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage4Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage4Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage4Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage4Kingaku.Location = New System.Drawing.Point(103, 251)
        Me.txtKazeiUriage4Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage4Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage4Kingaku.Name = "txtKazeiUriage4Kingaku"
        Me.txtKazeiUriage4Kingaku.ReadOnly = True
        Me.txtKazeiUriage4Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage4Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage4Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage4Kingaku.TabIndex = 13
        Me.txtKazeiUriage4Kingaku.Value = Nothing
        Appearance156.BorderColor = System.Drawing.Color.Black
        Appearance156.TextHAlignAsString = "Right"
        Appearance156.TextVAlignAsString = "Middle"
        Me.lblSenYen4.Appearance = Appearance156
        Me.lblSenYen4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen4.JustifyPaddingLeft = 10
        Me.lblSenYen4.JustifyPaddingRight = 10
        Me.lblSenYen4.Location = New System.Drawing.Point(96, 249)
        Me.lblSenYen4.Name = "lblSenYen4"
        Me.lblSenYen4.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen4.TabIndex = 1420
        Me.lblSenYen4.Text = "千円"
        '
        'txtKazeiUriage3Kingaku
        '
        Me.txtKazeiUriage3Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage3Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage3Kingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage3Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage3Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage3Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage3Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage3Kingaku.Location = New System.Drawing.Point(103, 227)
        Me.txtKazeiUriage3Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage3Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage3Kingaku.Name = "txtKazeiUriage3Kingaku"
        Me.txtKazeiUriage3Kingaku.ReadOnly = True
        Me.txtKazeiUriage3Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage3Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage3Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage3Kingaku.TabIndex = 12
        Me.txtKazeiUriage3Kingaku.Value = Nothing
        Appearance157.BorderColor = System.Drawing.Color.Black
        Appearance157.TextHAlignAsString = "Right"
        Appearance157.TextVAlignAsString = "Middle"
        Me.lblSenYen3.Appearance = Appearance157
        Me.lblSenYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen3.JustifyPaddingLeft = 10
        Me.lblSenYen3.JustifyPaddingRight = 10
        Me.lblSenYen3.Location = New System.Drawing.Point(96, 225)
        Me.lblSenYen3.Name = "lblSenYen3"
        Me.lblSenYen3.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen3.TabIndex = 1419
        Me.lblSenYen3.Text = "千円"
        '
        'txtKazeiUriage2Kingaku
        '
        Me.txtKazeiUriage2Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage2Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage2Kingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage2Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage2Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage2Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage2Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage2Kingaku.Location = New System.Drawing.Point(103, 203)
        Me.txtKazeiUriage2Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage2Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage2Kingaku.Name = "txtKazeiUriage2Kingaku"
        Me.txtKazeiUriage2Kingaku.ReadOnly = True
        Me.txtKazeiUriage2Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage2Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage2Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage2Kingaku.TabIndex = 11
        Me.txtKazeiUriage2Kingaku.Value = Nothing
        Appearance158.BorderColor = System.Drawing.Color.Black
        Appearance158.TextHAlignAsString = "Right"
        Appearance158.TextVAlignAsString = "Middle"
        Me.lblSenYen2.Appearance = Appearance158
        Me.lblSenYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen2.JustifyPaddingLeft = 10
        Me.lblSenYen2.JustifyPaddingRight = 10
        Me.lblSenYen2.Location = New System.Drawing.Point(96, 201)
        Me.lblSenYen2.Name = "lblSenYen2"
        Me.lblSenYen2.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen2.TabIndex = 1418
        Me.lblSenYen2.Text = "千円"
        '
        'txtKazeiUriagekei
        '
        Me.txtKazeiUriagekei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriagekei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriagekei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriagekei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriagekei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriagekei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriagekei.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriagekei.Location = New System.Drawing.Point(103, 299)
        Me.txtKazeiUriagekei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriagekei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriagekei.Name = "txtKazeiUriagekei"
        Me.txtKazeiUriagekei.ReadOnly = True
        Me.txtKazeiUriagekei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriagekei.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriagekei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriagekei.TabIndex = 15
        Me.txtKazeiUriagekei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriagekei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriagekei.Value = Nothing
        Appearance159.BorderColor = System.Drawing.Color.Black
        Appearance159.TextHAlignAsString = "Right"
        Appearance159.TextVAlignAsString = "Middle"
        Me.lblSenYen6.Appearance = Appearance159
        Me.lblSenYen6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenYen6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen6.JustifyPaddingLeft = 10
        Me.lblSenYen6.JustifyPaddingRight = 10
        Me.lblSenYen6.Location = New System.Drawing.Point(96, 297)
        Me.lblSenYen6.Name = "lblSenYen6"
        Me.lblSenYen6.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen6.TabIndex = 1417
        Me.lblSenYen6.Text = "千円"
        '
        'txtKazeiUriage1Kingaku
        '
        Me.txtKazeiUriage1Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage1Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage1Kingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage1Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage1Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage1Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage1Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage1Kingaku.Location = New System.Drawing.Point(103, 179)
        Me.txtKazeiUriage1Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage1Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage1Kingaku.Name = "txtKazeiUriage1Kingaku"
        Me.txtKazeiUriage1Kingaku.ReadOnly = True
        Me.txtKazeiUriage1Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage1Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage1Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage1Kingaku.TabIndex = 10
        Me.txtKazeiUriage1Kingaku.Value = Nothing
        Appearance160.BorderColor = System.Drawing.Color.Black
        Appearance160.TextHAlignAsString = "Right"
        Appearance160.TextVAlignAsString = "Middle"
        Me.lblSenYen1.Appearance = Appearance160
        Me.lblSenYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen1.JustifyPaddingLeft = 10
        Me.lblSenYen1.JustifyPaddingRight = 10
        Me.lblSenYen1.Location = New System.Drawing.Point(96, 177)
        Me.lblSenYen1.Name = "lblSenYen1"
        Me.lblSenYen1.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen1.TabIndex = 1416
        Me.lblSenYen1.Text = "千円"
        '
        'txtKozaBango
        '
        Me.txtKozaBango.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtKozaBango.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKozaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKozaBango.Format = "9"
        Me.txtKozaBango.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKozaBango.Location = New System.Drawing.Point(217, 594)
        Me.txtKozaBango.MaxLength = 10
        Me.txtKozaBango.Name = "txtKozaBango"
        Me.txtKozaBango.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKozaBango.Size = New System.Drawing.Size(86, 21)
        Me.txtKozaBango.TabIndex = 36
        Me.txtKozaBango.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine65.Location = New System.Drawing.Point(252, 322)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine65.TabIndex = 1404
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine64.Location = New System.Drawing.Point(252, 2)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine64.TabIndex = 1366
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine63.Location = New System.Drawing.Point(320, 2)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine63.TabIndex = 1403
        Me.JalnorexLine63.TabStop = False
        '
        'lblKampuKinyu2
        '
        Appearance161.BorderColor = System.Drawing.Color.Black
        Appearance161.TextHAlignAsString = "Center"
        Appearance161.TextVAlignAsString = "Middle"
        Me.lblKampuKinyu2.Appearance = Appearance161
        Me.lblKampuKinyu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKampuKinyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyu2.JustifyPaddingLeft = 10
        Me.lblKampuKinyu2.JustifyPaddingRight = 10
        Me.lblKampuKinyu2.Location = New System.Drawing.Point(19, 550)
        Me.lblKampuKinyu2.Name = "lblKampuKinyu2"
        Me.lblKampuKinyu2.Size = New System.Drawing.Size(12, 101)
        Me.lblKampuKinyu2.TabIndex = 1400
        Me.lblKampuKinyu2.Text = "する金融機関等"
        '
        'lblKampuKinyu1
        '
        Appearance162.BorderColor = System.Drawing.Color.Black
        Appearance162.TextHAlignAsString = "Center"
        Appearance162.TextVAlignAsString = "Middle"
        Me.lblKampuKinyu1.Appearance = Appearance162
        Me.lblKampuKinyu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKampuKinyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyu1.JustifyPaddingLeft = 10
        Me.lblKampuKinyu1.JustifyPaddingRight = 10
        Me.lblKampuKinyu1.Location = New System.Drawing.Point(8, 550)
        Me.lblKampuKinyu1.Name = "lblKampuKinyu1"
        Me.lblKampuKinyu1.Size = New System.Drawing.Size(11, 112)
        Me.lblKampuKinyu1.TabIndex = 1266
        Me.lblKampuKinyu1.Text = "還付を受けようと"
        '
        'lblKampuKinyu3
        '
        Appearance163.BorderColor = System.Drawing.Color.Black
        Appearance163.TextHAlignAsString = "Center"
        Appearance163.TextVAlignAsString = "Middle"
        Me.lblKampuKinyu3.Appearance = Appearance163
        Me.lblKampuKinyu3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKampuKinyu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKampuKinyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyu3.Location = New System.Drawing.Point(5, 539)
        Me.lblKampuKinyu3.Name = "lblKampuKinyu3"
        Me.lblKampuKinyu3.Size = New System.Drawing.Size(26, 136)
        Me.lblKampuKinyu3.TabIndex = 1402
        '
        'txtYubinkyokuName
        '
        Me.txtYubinkyokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYubinkyokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYubinkyokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYubinkyokuName.Location = New System.Drawing.Point(149, 651)
        Me.txtYubinkyokuName.MaxLength = 24
        Me.txtYubinkyokuName.Name = "txtYubinkyokuName"
        Me.txtYubinkyokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYubinkyokuName.Size = New System.Drawing.Size(198, 21)
        Me.txtYubinkyokuName.TabIndex = 39
        Me.txtYubinkyokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblYubinkyokuName2
        '
        Appearance175.BorderColor = System.Drawing.Color.Black
        Appearance175.TextVAlignAsString = "Middle"
        Me.lblYubinkyokuName2.Appearance = Appearance175
        Me.lblYubinkyokuName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYubinkyokuName2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYubinkyokuName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYubinkyokuName2.JustifyPaddingLeft = 5
        Me.lblYubinkyokuName2.JustifyPaddingRight = 5
        Me.lblYubinkyokuName2.Location = New System.Drawing.Point(146, 647)
        Me.lblYubinkyokuName2.Name = "lblYubinkyokuName2"
    End Sub


End Class
