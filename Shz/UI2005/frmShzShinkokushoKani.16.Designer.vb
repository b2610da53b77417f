Partial Public Class frmShzShinkokushoKani
    Inherits frmShzTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance342 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance349 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance348 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance347 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance353 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance343 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance344 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance350 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance352 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance354 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance351 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance355 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance356 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance357 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance358 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance368 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance362 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance366 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance361 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance365 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance367 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance369 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance359 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance360 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance363 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance364 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'RowNumberLabel19
        '
        Me.RowNumberLabel19.Size = New System.Drawing.Size(25, 30)
        Me.RowNumberLabel19.TabIndex = 1293
        Me.RowNumberLabel19.Text = "⑲"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine16.Location = New System.Drawing.Point(208, 538)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine16.TabIndex = 1296
        Me.JalnorexLine16.TabStop = False
        '
        'lblNozeigaku
        '
        Appearance342.BorderColor = System.Drawing.Color.Black
        Appearance342.TextHAlignAsString = "Center"
        Appearance342.TextVAlignAsString = "Middle"
        Me.lblNozeigaku.Appearance = Appearance342
        Me.lblNozeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNozeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeigaku.JustifyPaddingLeft = 5
        Me.lblNozeigaku.JustifyPaddingRight = 5
        Me.lblNozeigaku.Location = New System.Drawing.Point(27, 567)
        Me.lblNozeigaku.Name = "lblNozeigaku"
        Me.lblNozeigaku.Size = New System.Drawing.Size(158, 30)
        Me.lblNozeigaku.TabIndex = 1292
        Me.lblNozeigaku.Text = "納　　　　税　　　　額(⑱×25％)"
        '
        'lblKanpugaku
        '
        Appearance349.BorderColor = System.Drawing.Color.Black
        Appearance349.TextHAlignAsString = "Center"
        Appearance349.TextVAlignAsString = "Middle"
        Me.lblKanpugaku.Appearance = Appearance349
        Me.lblKanpugaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKanpugaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKanpugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpugaku.JustifyPaddingLeft = 5
        Me.lblKanpugaku.JustifyPaddingRight = 5
        Me.lblKanpugaku.Location = New System.Drawing.Point(27, 538)
        Me.lblKanpugaku.Name = "lblKanpugaku"
        Me.lblKanpugaku.Size = New System.Drawing.Size(158, 30)
        Me.lblKanpugaku.TabIndex = 1291
        Me.lblKanpugaku.Text = "還　　　　付　　　　額(⑰×25％)"
        '
        'lblJotoWarigaku
        '
        Appearance348.BorderColor = System.Drawing.Color.Black
        Appearance348.TextHAlignAsString = "Center"
        Appearance348.TextVAlignAsString = "Middle"
        Me.lblJotoWarigaku.Appearance = Appearance348
        Me.lblJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJotoWarigaku.JustifyPaddingLeft = 5
        Me.lblJotoWarigaku.JustifyPaddingRight = 5
        Me.lblJotoWarigaku.Location = New System.Drawing.Point(5, 538)
        Me.lblJotoWarigaku.Name = "lblJotoWarigaku"
        Me.lblJotoWarigaku.Size = New System.Drawing.Size(23, 59)
        Me.lblJotoWarigaku.TabIndex = 1290
        Me.lblJotoWarigaku.Text = "譲渡割額"
        '
        'lblBango17
        '
        Appearance347.BorderColor = System.Drawing.Color.Black
        Appearance347.TextHAlignAsString = "Center"
        Appearance347.TextVAlignAsString = "Middle"
        Me.lblBango17.Appearance = Appearance347
        Me.lblBango17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango17.Location = New System.Drawing.Point(384, 509)
        Me.lblBango17.Name = "lblBango17"
        Me.lblBango17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango17.Size = New System.Drawing.Size(25, 30)
        Me.lblBango17.TabIndex = 1287
        Me.lblBango17.Text = "52"
        '
        'RowNumberLabel18
        '
        Appearance353.BorderColor = System.Drawing.Color.Black
        Appearance353.TextHAlignAsString = "Center"
        Appearance353.TextVAlignAsString = "Middle"
        Me.RowNumberLabel18.Appearance = Appearance353
        Me.RowNumberLabel18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel18.Location = New System.Drawing.Point(184, 509)
        Me.RowNumberLabel18.Name = "RowNumberLabel18"
        Me.RowNumberLabel18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel18.Size = New System.Drawing.Size(25, 30)
        Me.RowNumberLabel18.TabIndex = 1286
        Me.RowNumberLabel18.Text = "⑱"
        '
        'lblBango16
        '
        Appearance343.BorderColor = System.Drawing.Color.Black
        Appearance343.TextHAlignAsString = "Center"
        Appearance343.TextVAlignAsString = "Middle"
        Me.lblBango16.Appearance = Appearance343
        Me.lblBango16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango16.Location = New System.Drawing.Point(384, 480)
        Me.lblBango16.Name = "lblBango16"
        Me.lblBango16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango16.Size = New System.Drawing.Size(25, 30)
        Me.lblBango16.TabIndex = 1284
        Me.lblBango16.Text = "51"
        '
        'txtKojofusokukanpuzeigaku2
        '
        Me.txtKojofusokukanpuzeigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojofusokukanpuzeigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojofusokukanpuzeigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAndClear
        Me.txtKojofusokukanpuzeigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojofusokukanpuzeigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojofusokukanpuzeigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojofusokukanpuzeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojofusokukanpuzeigaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojofusokukanpuzeigaku2.Location = New System.Drawing.Point(216, 485)
        Me.txtKojofusokukanpuzeigaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKojofusokukanpuzeigaku2.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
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
        'RowNumberLabel17
        '
        Appearance350.BorderColor = System.Drawing.Color.Black
        Appearance350.TextHAlignAsString = "Center"
        Appearance350.TextVAlignAsString = "Middle"
        Me.RowNumberLabel17.Appearance = Appearance350
        Me.RowNumberLabel17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel17.Location = New System.Drawing.Point(184, 480)
        Me.RowNumberLabel17.Name = "RowNumberLabel17"
        Me.RowNumberLabel17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel17.Size = New System.Drawing.Size(25, 30)
        Me.RowNumberLabel17.TabIndex = 1282
        Me.RowNumberLabel17.Text = "⑰"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine15.Location = New System.Drawing.Point(208, 480)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine15.TabIndex = 1285
        Me.JalnorexLine15.TabStop = False
        '
        'lblSasihikizeigaku2
        '
        Appearance352.BorderColor = System.Drawing.Color.Black
        Appearance352.TextHAlignAsString = "Center"
        Appearance352.TextVAlignAsString = "Middle"
        Me.lblSasihikizeigaku2.Appearance = Appearance352
        Me.lblSasihikizeigaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSasihikizeigaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSasihikizeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihikizeigaku2.JustifyPaddingLeft = 5
        Me.lblSasihikizeigaku2.JustifyPaddingRight = 5
        Me.lblSasihikizeigaku2.Location = New System.Drawing.Point(79, 509)
        Me.lblSasihikizeigaku2.Name = "lblSasihikizeigaku2"
        Me.lblSasihikizeigaku2.Size = New System.Drawing.Size(106, 30)
        Me.lblSasihikizeigaku2.TabIndex = 1281
        Me.lblSasihikizeigaku2.Text = "差　引　税　額　　　　(⑨)"
        '
        'lblKojofusokukanpuzeigaku2
        '
        Appearance354.BorderColor = System.Drawing.Color.Black
        Appearance354.TextHAlignAsString = "Center"
        Appearance354.TextVAlignAsString = "Middle"
        Me.lblKojofusokukanpuzeigaku2.Appearance = Appearance354
        Me.lblKojofusokukanpuzeigaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojofusokukanpuzeigaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojofusokukanpuzeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojofusokukanpuzeigaku2.JustifyPaddingLeft = 5
        Me.lblKojofusokukanpuzeigaku2.JustifyPaddingRight = 5
        Me.lblKojofusokukanpuzeigaku2.Location = New System.Drawing.Point(79, 480)
        Me.lblKojofusokukanpuzeigaku2.Name = "lblKojofusokukanpuzeigaku2"
        Me.lblKojofusokukanpuzeigaku2.Size = New System.Drawing.Size(106, 30)
        Me.lblKojofusokukanpuzeigaku2.TabIndex = 1280
        Me.lblKojofusokukanpuzeigaku2.Text = "控除不足還付税額　　　　　(⑧)"
        '
        'lblTihoShohizeiKazeihyojun
        '
        Appearance351.BorderColor = System.Drawing.Color.Black
        Appearance351.TextHAlignAsString = "Center"
        Appearance351.TextVAlignAsString = "Middle"
        Me.lblTihoShohizeiKazeihyojun.Appearance = Appearance351
        Me.lblTihoShohizeiKazeihyojun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTihoShohizeiKazeihyojun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTihoShohizeiKazeihyojun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTihoShohizeiKazeihyojun.JustifyPaddingLeft = 5
        Me.lblTihoShohizeiKazeihyojun.JustifyPaddingRight = 5
        Me.lblTihoShohizeiKazeihyojun.Location = New System.Drawing.Point(5, 480)
        Me.lblTihoShohizeiKazeihyojun.Name = "lblTihoShohizeiKazeihyojun"
        Me.lblTihoShohizeiKazeihyojun.Size = New System.Drawing.Size(75, 59)
        Me.lblTihoShohizeiKazeihyojun.TabIndex = 1279
        Me.lblTihoShohizeiKazeihyojun.Text = "地方消費税の課税標準となる消費税　　　額"
        '
        'lblTihoSyohizeiKeisan
        '
        Appearance355.BorderColor = System.Drawing.Color.Black
        Appearance355.TextHAlignAsString = "Center"
        Appearance355.TextVAlignAsString = "Middle"
        Me.lblTihoSyohizeiKeisan.Appearance = Appearance355
        Me.lblTihoSyohizeiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTihoSyohizeiKeisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTihoSyohizeiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTihoSyohizeiKeisan.JustifyFull = True
        Me.lblTihoSyohizeiKeisan.JustifyPaddingLeft = 20
        Me.lblTihoSyohizeiKeisan.JustifyPaddingRight = 20
        Me.lblTihoSyohizeiKeisan.Location = New System.Drawing.Point(5, 456)
        Me.lblTihoSyohizeiKeisan.Name = "lblTihoSyohizeiKeisan"
        Me.lblTihoSyohizeiKeisan.Size = New System.Drawing.Size(404, 25)
        Me.lblTihoSyohizeiKeisan.TabIndex = 1278
        Me.lblTihoSyohizeiKeisan.Text = "この申告書による地方消費税の税額の計算"
        '
        'lblBango15
        '
        Appearance356.BorderColor = System.Drawing.Color.Black
        Appearance356.TextHAlignAsString = "Center"
        Appearance356.TextVAlignAsString = "Middle"
        Me.lblBango15.Appearance = Appearance356
        Me.lblBango15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango15.Location = New System.Drawing.Point(384, 432)
        Me.lblBango15.Name = "lblBango15"
        Me.lblBango15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango15.Size = New System.Drawing.Size(25, 25)
        Me.lblBango15.TabIndex = 1275
        Me.lblBango15.Text = "22"
        '
        'RowNumberLabel16
        '
        Appearance357.BorderColor = System.Drawing.Color.Black
        Appearance357.TextHAlignAsString = "Center"
        Appearance357.TextVAlignAsString = "Middle"
        Me.RowNumberLabel16.Appearance = Appearance357
        Me.RowNumberLabel16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel16.Location = New System.Drawing.Point(184, 432)
        Me.RowNumberLabel16.Name = "RowNumberLabel16"
        Me.RowNumberLabel16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel16.Size = New System.Drawing.Size(25, 25)
        Me.RowNumberLabel16.TabIndex = 1274
        Me.RowNumberLabel16.Text = "⑯"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine14.Location = New System.Drawing.Point(208, 432)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine14.TabIndex = 1277
        Me.JalnorexLine14.TabStop = False
        '
        'txtKazeikikanUriagedaka
        '
        Me.txtKazeikikanUriagedaka.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeikikanUriagedaka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeikikanUriagedaka.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAndClear
        Me.txtKazeikikanUriagedaka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeikikanUriagedaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeikikanUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeikikanUriagedaka.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeikikanUriagedaka.Location = New System.Drawing.Point(216, 410)
        Me.txtKazeikikanUriagedaka.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeikikanUriagedaka.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKazeikikanUriagedaka.Name = "txtKazeikikanUriagedaka"
        Me.txtKazeikikanUriagedaka.ReadOnly = True
        Me.txtKazeikikanUriagedaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeikikanUriagedaka.Size = New System.Drawing.Size(160, 21)
        Me.txtKazeikikanUriagedaka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeikikanUriagedaka.TabIndex = 14
        Me.txtKazeikikanUriagedaka.Value = Nothing
        '
        'lblBango14
        '
        Appearance358.BorderColor = System.Drawing.Color.Black
        Appearance358.TextHAlignAsString = "Center"
        Appearance358.TextVAlignAsString = "Middle"
        Me.lblBango14.Appearance = Appearance358
        Me.lblBango14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango14.Location = New System.Drawing.Point(384, 408)
        Me.lblBango14.Name = "lblBango14"
        Me.lblBango14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango14.Size = New System.Drawing.Size(25, 25)
        Me.lblBango14.TabIndex = 1271
        Me.lblBango14.Text = "21"
        '
        'RowNumberLabel15
        '
        Appearance368.BorderColor = System.Drawing.Color.Black
        Appearance368.TextHAlignAsString = "Center"
        Appearance368.TextVAlignAsString = "Middle"
        Me.RowNumberLabel15.Appearance = Appearance368
        Me.RowNumberLabel15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel15.Location = New System.Drawing.Point(184, 408)
        Me.RowNumberLabel15.Name = "RowNumberLabel15"
        Me.RowNumberLabel15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel15.Size = New System.Drawing.Size(25, 25)
        Me.RowNumberLabel15.TabIndex = 1270
        Me.RowNumberLabel15.Text = "⑮"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine13.Location = New System.Drawing.Point(208, 408)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine13.TabIndex = 1273
        Me.JalnorexLine13.TabStop = False
        '
        'lblBango13
        '
        Appearance366.BorderColor = System.Drawing.Color.Black
        Appearance366.TextHAlignAsString = "Center"
        Appearance366.TextVAlignAsString = "Middle"
        Me.lblBango13.Appearance = Appearance366
        Me.lblBango13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango13.Location = New System.Drawing.Point(384, 384)
        Me.lblBango13.Name = "lblBango13"
        Me.lblBango13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango13.Size = New System.Drawing.Size(25, 25)
        Me.lblBango13.TabIndex = 1264
        Me.lblBango13.Text = "20"
        '
        'RowNumberLabel14
        '
        Appearance361.BorderColor = System.Drawing.Color.Black
        Appearance361.TextHAlignAsString = "Center"
        Appearance361.TextVAlignAsString = "Middle"
        Me.RowNumberLabel14.Appearance = Appearance361
        Me.RowNumberLabel14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel14.Location = New System.Drawing.Point(184, 384)
        Me.RowNumberLabel14.Name = "RowNumberLabel14"
        Me.RowNumberLabel14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel14.Size = New System.Drawing.Size(25, 25)
        Me.RowNumberLabel14.TabIndex = 1263
        Me.RowNumberLabel14.Text = "⑭"
        '
        'lblSasihikinofuzeigaku
        '
        Appearance365.BorderColor = System.Drawing.Color.Black
        Appearance365.TextHAlignAsString = "Center"
        Appearance365.TextVAlignAsString = "Middle"
        Me.lblSasihikinofuzeigaku.Appearance = Appearance365
        Me.lblSasihikinofuzeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSasihikinofuzeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSasihikinofuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihikinofuzeigaku.JustifyFull = True
        Me.lblSasihikinofuzeigaku.JustifyPaddingLeft = 5
        Me.lblSasihikinofuzeigaku.JustifyPaddingRight = 5
        Me.lblSasihikinofuzeigaku.Location = New System.Drawing.Point(79, 384)
        Me.lblSasihikinofuzeigaku.Name = "lblSasihikinofuzeigaku"
        Me.lblSasihikinofuzeigaku.Size = New System.Drawing.Size(106, 25)
        Me.lblSasihikinofuzeigaku.TabIndex = 1262
        Me.lblSasihikinofuzeigaku.Text = "差引納付税額"
        '
        'lblKikakuteizeigaku
        '
        Appearance367.BorderColor = System.Drawing.Color.Black
        Appearance367.TextHAlignAsString = "Center"
        Appearance367.TextVAlignAsString = "Middle"
        Me.lblKikakuteizeigaku.Appearance = Appearance367
        Me.lblKikakuteizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKikakuteizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKikakuteizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKikakuteizeigaku.JustifyFull = True
        Me.lblKikakuteizeigaku.JustifyPaddingLeft = 5
        Me.lblKikakuteizeigaku.JustifyPaddingRight = 5
        Me.lblKikakuteizeigaku.Location = New System.Drawing.Point(79, 360)
        Me.lblKikakuteizeigaku.Name = "lblKikakuteizeigaku"
        Me.lblKikakuteizeigaku.Size = New System.Drawing.Size(106, 25)
        Me.lblKikakuteizeigaku.TabIndex = 1261
        Me.lblKikakuteizeigaku.Text = "既確定税額"
        '
        'lblBango12
        '
        Appearance369.BorderColor = System.Drawing.Color.Black
        Appearance369.TextHAlignAsString = "Center"
        Appearance369.TextVAlignAsString = "Middle"
        Me.lblBango12.Appearance = Appearance369
        Me.lblBango12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango12.Location = New System.Drawing.Point(384, 360)
        Me.lblBango12.Name = "lblBango12"
        Me.lblBango12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango12.Size = New System.Drawing.Size(25, 25)
        Me.lblBango12.TabIndex = 1259
        Me.lblBango12.Text = "19"
        '
        'txtKikakuteizeigaku
        '
        Me.txtKikakuteizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKikakuteizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAndClear
        Me.txtKikakuteizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKikakuteizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKikakuteizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKikakuteizeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKikakuteizeigaku.Location = New System.Drawing.Point(216, 362)
        Me.txtKikakuteizeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKikakuteizeigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKikakuteizeigaku.Name = "txtKikakuteizeigaku"
        Me.txtKikakuteizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKikakuteizeigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtKikakuteizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKikakuteizeigaku.TabIndex = 12
        Me.txtKikakuteizeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKikakuteizeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKikakuteizeigaku.Value = Nothing
        '
        'RowNumberLabel13
        '
        Appearance359.BorderColor = System.Drawing.Color.Black
        Appearance359.TextHAlignAsString = "Center"
        Appearance359.TextVAlignAsString = "Middle"
        Me.RowNumberLabel13.Appearance = Appearance359
        Me.RowNumberLabel13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel13.Location = New System.Drawing.Point(184, 360)
        Me.RowNumberLabel13.Name = "RowNumberLabel13"
        Me.RowNumberLabel13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel13.Size = New System.Drawing.Size(25, 25)
        Me.RowNumberLabel13.TabIndex = 1257
        Me.RowNumberLabel13.Text = "⑬"
        '
        'lblShuseiSinkoku1
        '
        Appearance360.BorderColor = System.Drawing.Color.Black
        Appearance360.TextHAlignAsString = "Center"
        Appearance360.TextVAlignAsString = "Middle"
        Me.lblShuseiSinkoku1.Appearance = Appearance360
        Me.lblShuseiSinkoku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuseiSinkoku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShuseiSinkoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiSinkoku1.JustifyPaddingLeft = 5
        Me.lblShuseiSinkoku1.JustifyPaddingRight = 5
        Me.lblShuseiSinkoku1.Location = New System.Drawing.Point(5, 360)
        Me.lblShuseiSinkoku1.Name = "lblShuseiSinkoku1"
        Me.lblShuseiSinkoku1.Size = New System.Drawing.Size(75, 49)
        Me.lblShuseiSinkoku1.TabIndex = 1256
        Me.lblShuseiSinkoku1.Text = "この申告書　が修正申告である場合"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine12.Location = New System.Drawing.Point(208, 360)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine12.TabIndex = 1260
        Me.JalnorexLine12.TabStop = False
        '
        'lblKeta
        '
        Appearance364.BorderColor = System.Drawing.Color.Black
        Appearance364.TextHAlignAsString = "Left"
        Appearance364.TextVAlignAsString = "Middle"
        Me.lblKeta.Appearance = Appearance364
        Me.lblKeta.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeta.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeta.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeta.JustifyPaddingLeft = 10
        Me.lblKeta.JustifyPaddingRight = 10
        Me.lblKeta.Location = New System.Drawing.Point(208, 27)
        Me.lblKeta.Name = "lblKeta"
        Me.lblKeta.Size = New System.Drawing.Size(201, 16)
        Me.lblKeta.TabIndex = 904
        Me.lblKeta.Text = "　  十兆 千百十 億千百 十万千 百十一円"
        '
        'lblBango11
        '
        Appearance363.BorderColor = System.Drawing.Color.Black
        Appearance363.TextHAlignAsString = "Center"
        Appearance363.TextVAlignAsString = "Middle"
        Me.lblBango11.Appearance = Appearance363
        Me.lblBango11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango11.Location = New System.Drawing.Point(384, 331)
        Me.lblBango11.Name = "lblBango11"
        Me.lblBango11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango11.Size = New System.Drawing.Size(25, 30)
        Me.lblBango11.TabIndex = 1249
        Me.lblBango11.Text = "18"
        '
        'RowNumberLabel12
        '
        Appearance362.BorderColor = System.Drawing.Color.Black
        Appearance362.TextHAlignAsString = "Center"
        Appearance362.TextVAlignAsString = "Middle"
        Me.RowNumberLabel12.Appearance = Appearance362
        Me.RowNumberLabel12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel12.Location = New System.Drawing.Point(184, 331)
        Me.RowNumberLabel12.Name = "RowNumberLabel12"
        Me.RowNumberLabel12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel12.Size = New System.Drawing.Size(25, 30)
        Me.RowNumberLabel12.TabIndex = 1247
        Me.RowNumberLabel12.Text = "⑫"
        '
        'lblTyukannofukanpuzeigaku
        '
        Appearance344.BorderColor = System.Drawing.Color.Black
        Appearance344.TextHAlignAsString = "Center"
        Appearance344.TextVAlignAsString = "Middle"
        Me.lblTyukannofukanpuzeigaku.Appearance = Appearance344
        Me.lblTyukannofukanpuzeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTyukannofukanpuzeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
    End Sub

End Class
