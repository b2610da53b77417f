Partial Class frmShzVR051ShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim LabelAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ShortcutKeys7 As String()
        Dim ShortcutActions7 As GrapeCity.Win.Input.KeyActions()
        Dim locPoint As System.Drawing.Point
        Dim sizeData As System.Drawing.Size
        '
        'lblKaniKingaku21x1
        '
        sizeData = New System.Drawing.Size(180, 25)
        Me.lblKaniKingaku21x1.Size = sizeData
        Me.lblKaniKingaku21x1.TabIndex = 1301
        Me.lblKaniKingaku21x1.Text = "中間納付譲渡割額"
        '
        'lblIppanKingaku20No
        '
        LabelAppearance.BorderColor = System.Drawing.Color.Black
        LabelAppearance.TextHAlignAsString = "Center"
        LabelAppearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku20No.Appearance = LabelAppearance
        Me.lblIppanKingaku20No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku20No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku20No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        locPoint = New System.Drawing.Point(184, 575)
        Me.lblIppanKingaku20No.Location = locPoint
        Me.lblIppanKingaku20No.Name = "lblIppanKingaku20No"
        Me.lblIppanKingaku20No.RightToLeft = System.Windows.Forms.RightToLeft.No
        sizeData = New System.Drawing.Size(25, 30)
        Me.lblIppanKingaku20No.Size = sizeData
        Me.lblIppanKingaku20No.TabIndex = 1297
        Me.lblIppanKingaku20No.Text = "⑳"
        '
        'txtKaniKingaku19
        '
        Me.txtKaniKingaku19.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku19.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku19.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku19.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        locPoint = New System.Drawing.Point(216, 551)
        Me.txtKaniKingaku19.Location = locPoint
        Me.txtKaniKingaku19.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku19.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku19.Name = "txtKaniKingaku19"
        Me.txtKaniKingaku19.ReadOnly = True
        ShortcutKeys7 = New String((6) - 1) {}
        ShortcutKeys7(0) = "Ctrl+Add"
        ShortcutKeys7(1) = "Ctrl+Subtract"
        ShortcutKeys7(2) = "Ctrl+Multiply"
        ShortcutKeys7(3) = "Ctrl+Divide"
        ShortcutKeys7(4) = "Enter"
        ShortcutKeys7(5) = "Shift+Enter"
        ShortcutActions7 = New GrapeCity.Win.Input.KeyActions((6) - 1) {}
        ShortcutActions7(0) = CType(1024, GrapeCity.Win.Input.KeyActions)
        ShortcutActions7(1) = CType(1024, GrapeCity.Win.Input.KeyActions)
        ShortcutActions7(2) = CType(1024, GrapeCity.Win.Input.KeyActions)
        ShortcutActions7(3) = CType(1024, GrapeCity.Win.Input.KeyActions)
        ShortcutActions7(4) = CType(1, GrapeCity.Win.Input.KeyActions)
        ShortcutActions7(5) = CType(2, GrapeCity.Win.Input.KeyActions)
        Me.txtKaniKingaku19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(ShortcutKeys7, ShortcutActions7)
        sizeData = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku19.Size = sizeData
        Me.txtKaniKingaku19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku19.TabIndex = 18
        Me.txtKaniKingaku19.TabStop = False
        Me.txtKaniKingaku19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKaniKingaku19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaniKingaku19.Value = Nothing
        '
        'lblIppanKingaku19No
        '
        LabelAppearance1.BorderColor = System.Drawing.Color.Black
        LabelAppearance1.TextHAlignAsString = "Center"
        LabelAppearance1.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku19No.Appearance = LabelAppearance1
        Me.lblIppanKingaku19No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku19No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku19No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        locPoint = New System.Drawing.Point(184, 546)
        Me.lblIppanKingaku19No.Location = locPoint
        Me.lblIppanKingaku19No.Name = "lblIppanKingaku19No"
        Me.lblIppanKingaku19No.RightToLeft = System.Windows.Forms.RightToLeft.No
        sizeData = New System.Drawing.Size(25, 30)
        Me.lblIppanKingaku19No.Size = sizeData
        Me.lblIppanKingaku19No.TabIndex = 1293
        Me.lblIppanKingaku19No.Text = "⑲"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OUTER_TOP
        locPoint = New System.Drawing.Point(208, 546)
        Me.JalnorexLine16.Location = locPoint
        Me.JalnorexLine16.Name = "JalnorexLine16"
        sizeData = New System.Drawing.Size(201, 30)
        Me.JalnorexLine16.Size = sizeData
        Me.JalnorexLine16.TabIndex = 1296
        Me.JalnorexLine16.TabStop = False
        '
        'lblKaniKingaku20x1
        '
        LabelAppearance2.BorderColor = System.Drawing.Color.Black
        LabelAppearance2.TextHAlignAsString = "Center"
        LabelAppearance2.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku20x1.Appearance = LabelAppearance2
        Me.lblKaniKingaku20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku20x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku20x1.JustifyFull = True
        Me.lblKaniKingaku20x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku20x1.JustifyPaddingRight = 5
        locPoint = New System.Drawing.Point(27, 575)
        Me.lblKaniKingaku20x1.Location = locPoint
        Me.lblKaniKingaku20x1.Name = "lblKaniKingaku20x1"
        sizeData = New System.Drawing.Size(158, 30)
        Me.lblKaniKingaku20x1.Size = sizeData
        Me.lblKaniKingaku20x1.TabIndex = 1292
        Me.lblKaniKingaku20x1.Text = "納税額"
        '
        'lblKaniKingaku19x1
        '
        LabelAppearance3.BorderColor = System.Drawing.Color.Black
        LabelAppearance3.TextHAlignAsString = "Center"
        LabelAppearance3.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku19x1.Appearance = LabelAppearance3
        Me.lblKaniKingaku19x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku19x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku19x1.JustifyFull = True
        Me.lblKaniKingaku19x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku19x1.JustifyPaddingRight = 5
        locPoint = New System.Drawing.Point(27, 546)
        Me.lblKaniKingaku19x1.Location = locPoint
        Me.lblKaniKingaku19x1.Name = "lblKaniKingaku19x1"
        sizeData = New System.Drawing.Size(158, 30)
        Me.lblKaniKingaku19x1.Size = sizeData
        Me.lblKaniKingaku19x1.TabIndex = 1291
        Me.lblKaniKingaku19x1.Text = "還付額"
        '
        'lblJotoWarigaku
        '
        LabelAppearance4.BorderColor = System.Drawing.Color.Black
        LabelAppearance4.TextHAlignAsString = "Center"
        LabelAppearance4.TextVAlignAsString = "Middle"
        Me.lblJotoWarigaku.Appearance = LabelAppearance4
        Me.lblJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJotoWarigaku.JustifyPaddingLeft = 5
        Me.lblJotoWarigaku.JustifyPaddingRight = 5
        locPoint = New System.Drawing.Point(5, 546)
        Me.lblJotoWarigaku.Location = locPoint
        Me.lblJotoWarigaku.Name = "lblJotoWarigaku"
        sizeData = New System.Drawing.Size(23, 59)
        Me.lblJotoWarigaku.Size = sizeData
        Me.lblJotoWarigaku.TabIndex = 1290
        Me.lblJotoWarigaku.Text = "譲渡割額"
        '
        'lblIppanKingaku18No
        '
        LabelAppearance5.BorderColor = System.Drawing.Color.Black
        LabelAppearance5.TextHAlignAsString = "Center"
        LabelAppearance5.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku18No.Appearance = LabelAppearance5
        Me.lblIppanKingaku18No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku18No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku18No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        locPoint = New System.Drawing.Point(184, 516)
        Me.lblIppanKingaku18No.Location = locPoint
        Me.lblIppanKingaku18No.Name = "lblIppanKingaku18No"
        Me.lblIppanKingaku18No.RightToLeft = System.Windows.Forms.RightToLeft.No
        sizeData = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku18No.Size = sizeData
        Me.lblIppanKingaku18No.TabIndex = 1286
        Me.lblIppanKingaku18No.Text = "⑱"
        '
        'lblIppanKingaku17No
        '
        LabelAppearance6.BorderColor = System.Drawing.Color.Black
        LabelAppearance6.TextHAlignAsString = "Center"
        LabelAppearance6.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku17No.Appearance = LabelAppearance6
        Me.lblIppanKingaku17No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku17No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku17No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        locPoint = New System.Drawing.Point(184, 486)
        Me.lblIppanKingaku17No.Location = locPoint
        Me.lblIppanKingaku17No.Name = "lblIppanKingaku17No"
        Me.lblIppanKingaku17No.RightToLeft = System.Windows.Forms.RightToLeft.No
        sizeData = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku17No.Size = sizeData
        Me.lblIppanKingaku17No.TabIndex = 1282
        Me.lblIppanKingaku17No.Text = "⑰"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OUTER_TOP
        locPoint = New System.Drawing.Point(208, 486)
        Me.JalnorexLine15.Location = locPoint
        Me.JalnorexLine15.Name = "JalnorexLine15"
        sizeData = New System.Drawing.Size(201, 31)
        Me.JalnorexLine15.Size = sizeData
        Me.JalnorexLine15.TabIndex = 1285
        Me.JalnorexLine15.TabStop = False
        '
        'lblKaniKingaku18x1
        '
        LabelAppearance7.BorderColor = System.Drawing.Color.Black
        LabelAppearance7.TextHAlignAsString = "Center"
        LabelAppearance7.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku18x1.Appearance = LabelAppearance7
        Me.lblKaniKingaku18x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku18x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku18x1.JustifyFull = True
        Me.lblKaniKingaku18x1.JustifyPaddingLeft = 1
        Me.lblKaniKingaku18x1.JustifyPaddingRight = 1
        locPoint = New System.Drawing.Point(79, 516)
        Me.lblKaniKingaku18x1.Location = locPoint
        Me.lblKaniKingaku18x1.Name = "lblKaniKingaku18x1"
        sizeData = New System.Drawing.Size(106, 31)
        Me.lblKaniKingaku18x1.Size = sizeData
        Me.lblKaniKingaku18x1.TabIndex = 1281
        Me.lblKaniKingaku18x1.Text = "差引税額"
        '
        'lblKaniKingaku17x1
        '
        LabelAppearance8.BorderColor = System.Drawing.Color.Black
        LabelAppearance8.TextHAlignAsString = "Center"
        LabelAppearance8.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku17x1.Appearance = LabelAppearance8
        Me.lblKaniKingaku17x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku17x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku17x1.JustifyFull = True
        Me.lblKaniKingaku17x1.JustifyPaddingLeft = 1
        Me.lblKaniKingaku17x1.JustifyPaddingRight = 1
        locPoint = New System.Drawing.Point(79, 486)
        Me.lblKaniKingaku17x1.Location = locPoint
        Me.lblKaniKingaku17x1.Name = "lblKaniKingaku17x1"
        sizeData = New System.Drawing.Size(106, 31)
        Me.lblKaniKingaku17x1.Size = sizeData
        Me.lblKaniKingaku17x1.TabIndex = 1280
        Me.lblKaniKingaku17x1.Text = "控除不足還付税額"
        '
        'lblChihoShohizeiKazeihyojun
        '
        LabelAppearance9.BorderColor = System.Drawing.Color.Black
        LabelAppearance9.TextHAlignAsString = "Center"
        LabelAppearance9.TextVAlignAsString = "Middle"
        Me.lblChihoShohizeiKazeihyojun.Appearance = LabelAppearance9
        Me.lblChihoShohizeiKazeihyojun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShohizeiKazeihyojun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoShohizeiKazeihyojun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizeiKazeihyojun.JustifyPaddingLeft = 5
        Me.lblChihoShohizeiKazeihyojun.JustifyPaddingRight = 5
        locPoint = New System.Drawing.Point(5, 486)
        Me.lblChihoShohizeiKazeihyojun.Location = locPoint
        Me.lblChihoShohizeiKazeihyojun.Name = "lblChihoShohizeiKazeihyojun"
        sizeData = New System.Drawing.Size(75, 61)
        Me.lblChihoShohizeiKazeihyojun.Size = sizeData
        Me.lblChihoShohizeiKazeihyojun.TabIndex = 1279
        Me.lblChihoShohizeiKazeihyojun.Text = "地方消費税の課税標準となる消費税　　　額"
        '
        'lblIppanKingaku16No
        '
        LabelAppearance10.BorderColor = System.Drawing.Color.Black
        LabelAppearance10.TextHAlignAsString = "Center"
        LabelAppearance10.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku16No.Appearance = LabelAppearance10
        Me.lblIppanKingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku16No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        locPoint = New System.Drawing.Point(184, 438)
        Me.lblIppanKingaku16No.Location = locPoint
        Me.lblIppanKingaku16No.Name = "lblIppanKingaku16No"
        Me.lblIppanKingaku16No.RightToLeft = System.Windows.Forms.RightToLeft.No
        sizeData = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku16No.Size = sizeData
        Me.lblIppanKingaku16No.TabIndex = 1274
        Me.lblIppanKingaku16No.Text = "⑯"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OUTER_TOP
        locPoint = New System.Drawing.Point(208, 438)
        Me.JalnorexLine14.Location = locPoint
        Me.JalnorexLine14.Name = "JalnorexLine14"
        sizeData = New System.Drawing.Size(201, 25)
        Me.JalnorexLine14.Size = sizeData
        Me.JalnorexLine14.TabIndex = 1277
        Me.JalnorexLine14.TabStop = False
        '
        'lblIppanKingaku15No
        '
        LabelAppearance11.BorderColor = System.Drawing.Color.Black
        LabelAppearance11.TextHAlignAsString = "Center"
        LabelAppearance11.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku15No.Appearance = LabelAppearance11
        Me.lblIppanKingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku15No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        locPoint = New System.Drawing.Point(184, 414)
        Me.lblIppanKingaku15No.Location = locPoint
        Me.lblIppanKingaku15No.Name = "lblIppanKingaku15No"
        Me.lblIppanKingaku15No.RightToLeft = System.Windows.Forms.RightToLeft.No
        sizeData = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku15No.Size = sizeData
        Me.lblIppanKingaku15No.TabIndex = 1270
        Me.lblIppanKingaku15No.Text = "⑮"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OUTER_TOP
        locPoint = New System.Drawing.Point(208, 414)
        Me.JalnorexLine13.Location = locPoint
        Me.JalnorexLine13.Name = "JalnorexLine13"
        sizeData = New System.Drawing.Size(201, 25)
        Me.JalnorexLine13.Size = sizeData
        Me.JalnorexLine13.TabIndex = 1273
        Me.JalnorexLine13.TabStop = False
        '
        'lblIppanKingaku14No
        '
        LabelAppearance12.BorderColor = System.Drawing.Color.Black
        LabelAppearance12.TextHAlignAsString = "Center"
        LabelAppearance12.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku14No.Appearance = LabelAppearance12
        Me.lblIppanKingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku14No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        locPoint = New System.Drawing.Point(184, 390)
        Me.lblIppanKingaku14No.Location = locPoint
        Me.lblIppanKingaku14No.Name = "lblIppanKingaku14No"
        Me.lblIppanKingaku14No.RightToLeft = System.Windows.Forms.RightToLeft.No
        sizeData = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku14No.Size = sizeData
        Me.lblIppanKingaku14No.TabIndex = 1263
        Me.lblIppanKingaku14No.Text = "⑭"
        '
        'lblKaniKingaku14x1
        '
        LabelAppearance13.BorderColor = System.Drawing.Color.Black
        LabelAppearance13.TextHAlignAsString = "Center"
        LabelAppearance13.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku14x1.Appearance = LabelAppearance13
        Me.lblKaniKingaku14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku14x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku14x1.JustifyFull = True
        Me.lblKaniKingaku14x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku14x1.JustifyPaddingRight = 5
        locPoint = New System.Drawing.Point(79, 390)
        Me.lblKaniKingaku14x1.Location = locPoint
        Me.lblKaniKingaku14x1.Name = "lblKaniKingaku14x1"
        sizeData = New System.Drawing.Size(106, 25)
        Me.lblKaniKingaku14x1.Size = sizeData
        Me.lblKaniKingaku14x1.TabIndex = 1262
        Me.lblKaniKingaku14x1.Text = "差引納付税額"
        '
        'lblKaniKingaku13x1
        '
        LabelAppearance14.BorderColor = System.Drawing.Color.Black
        LabelAppearance14.TextHAlignAsString = "Center"
        LabelAppearance14.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku13x1.Appearance = LabelAppearance14
        Me.lblKaniKingaku13x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku13x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku13x1.JustifyFull = True
        Me.lblKaniKingaku13x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku13x1.JustifyPaddingRight = 5
        locPoint = New System.Drawing.Point(79, 366)
        Me.lblKaniKingaku13x1.Location = locPoint
        Me.lblKaniKingaku13x1.Name = "lblKaniKingaku13x1"
        sizeData = New System.Drawing.Size(106, 25)
        Me.lblKaniKingaku13x1.Size = sizeData
        Me.lblKaniKingaku13x1.TabIndex = 1261
        Me.lblKaniKingaku13x1.Text = "既確定税額"
        '
        'txtKaniKingaku13
        '
        Me.txtKaniKingaku13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku13.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        locPoint = New System.Drawing.Point(216, 368)
        Me.txtKaniKingaku13.Location = locPoint
        Me.txtKaniKingaku13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku13.Name = "txtKaniKingaku13"
        ShortcutKeys7 = New String((6) - 1) {}
        ShortcutKeys7(0) = "Ctrl+Add"
        ShortcutKeys7(1) = "Ctrl+Subtract"
        ShortcutKeys7(2) = "Ctrl+Multiply"
        ShortcutKeys7(3) = "Ctrl+Divide"
        ShortcutKeys7(4) = "Enter"
        ShortcutKeys7(5) = "Shift+Enter"
        ShortcutActions7 = New GrapeCity.Win.Input.KeyActions((6) - 1) {}
        ShortcutActions7(0) = CType(1024, GrapeCity.Win.Input.KeyActions)
        ShortcutActions7(1) = CType(1024, GrapeCity.Win.Input.KeyActions)
        ShortcutActions7(2) = CType(1024, GrapeCity.Win.Input.KeyActions)
        ShortcutActions7(3) = CType(1024, GrapeCity.Win.Input.KeyActions)
        ShortcutActions7(4) = CType(1, GrapeCity.Win.Input.KeyActions)
        ShortcutActions7(5) = CType(2, GrapeCity.Win.Input.KeyActions)
        Me.txtKaniKingaku13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(ShortcutKeys7, ShortcutActions7)
        sizeData = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku13.Size = sizeData
        Me.txtKaniKingaku13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku13.TabIndex = 12
        Me.txtKaniKingaku13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKaniKingaku13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaniKingaku13.Value = Nothing
        '
        'lblIppanKingaku13No
        '
        LabelAppearance15.BorderColor = System.Drawing.Color.Black
        LabelAppearance15.TextHAlignAsString = "Center"
        LabelAppearance15.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku13No.Appearance = LabelAppearance15
        Me.lblIppanKingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku13No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        locPoint = New System.Drawing.Point(184, 366)
        Me.lblIppanKingaku13No.Location = locPoint
        Me.lblIppanKingaku13No.Name = "lblIppanKingaku13No"
        Me.lblIppanKingaku13No.RightToLeft = System.Windows.Forms.RightToLeft.No
        sizeData = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku13No.Size = sizeData
        Me.lblIppanKingaku13No.TabIndex = 1257
        Me.lblIppanKingaku13No.Text = "⑬"
        '
        'lblShuseiShinkoku1
        '
        LabelAppearance16.BorderColor = System.Drawing.Color.Black
        LabelAppearance16.TextHAlignAsString = "Center"
        LabelAppearance16.TextVAlignAsString = "Middle"
        Me.lblShuseiShinkoku1.Appearance = LabelAppearance16
        Me.lblShuseiShinkoku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuseiShinkoku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShuseiShinkoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiShinkoku1.JustifyPaddingLeft = 5
        Me.lblShuseiShinkoku1.JustifyPaddingRight = 5
        locPoint = New System.Drawing.Point(5, 366)
        Me.lblShuseiShinkoku1.Location = locPoint
        Me.lblShuseiShinkoku1.Name = "lblShuseiShinkoku1"
        sizeData = New System.Drawing.Size(75, 49)
        Me.lblShuseiShinkoku1.Size = sizeData
        Me.lblShuseiShinkoku1.TabIndex = 1256
        Me.lblShuseiShinkoku1.Text = "この申告書　が修正申告である場合"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OUTER_TOP
        locPoint = New System.Drawing.Point(208, 366)
        Me.JalnorexLine12.Location = locPoint
        Me.JalnorexLine12.Name = "JalnorexLine12"
        sizeData = New System.Drawing.Size(201, 25)
        Me.JalnorexLine12.Size = sizeData
        Me.JalnorexLine12.TabIndex = 1260
        Me.JalnorexLine12.TabStop = False
        '
        'lblKeta
        '
        LabelAppearance17.BorderColor = System.Drawing.Color.Black
        LabelAppearance17.TextHAlignAsString = "Left"
        LabelAppearance17.TextVAlignAsString = "Middle"
        Me.lblKeta.Appearance = LabelAppearance17
        Me.lblKeta.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeta.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeta.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeta.JustifyPaddingLeft = 10
        Me.lblKeta.JustifyPaddingRight = 10
        locPoint = New System.Drawing.Point(208, 27)
        Me.lblKeta.Location = locPoint
        Me.lblKeta.Name = "lblKeta"
        sizeData = New System.Drawing.Size(201, 16)
        Me.lblKeta.Size = sizeData
        Me.lblKeta.TabIndex = 904
        Me.lblKeta.Text = "　　　　　　　　　　　　　　　　　円　"
        '
        'lblIppanKingaku12No
        '
        LabelAppearance18.BorderColor = System.Drawing.Color.Black
        LabelAppearance18.TextHAlignAsString = "Center"
        LabelAppearance18.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku12No.Appearance = LabelAppearance18
        Me.lblIppanKingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku12No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        locPoint = New System.Drawing.Point(184, 336)
        Me.lblIppanKingaku12No.Location = locPoint
        Me.lblIppanKingaku12No.Name = "lblIppanKingaku12No"
        Me.lblIppanKingaku12No.RightToLeft = System.Windows.Forms.RightToLeft.No
        sizeData = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku12No.Size = sizeData
        Me.lblIppanKingaku12No.TabIndex = 1247
        Me.lblIppanKingaku12No.Text = "⑫"
        '
        'lblKaniKingaku12x1
        '
        LabelAppearance19.BorderColor = System.Drawing.Color.Black
        LabelAppearance19.TextHAlignAsString = "Center"
        LabelAppearance19.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku12x1.Appearance = LabelAppearance19
        Me.lblKaniKingaku12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku12x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku12x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku12x1.JustifyPaddingRight = 10
        locPoint = New System.Drawing.Point(5, 336)
        Me.lblKaniKingaku12x1.Location = locPoint
        Me.lblKaniKingaku12x1.Name = "lblKaniKingaku12x1"
        sizeData = New System.Drawing.Size(180, 31)
        Me.lblKaniKingaku12x1.Size = sizeData
        Me.lblKaniKingaku12x1.TabIndex = 1246
        Me.lblKaniKingaku12x1.Text = "中 間 納 付 還 付 税 額　　(⑩－⑨)"
        '
        'lblIppanKingaku11No
        '
        LabelAppearance20.BorderColor = System.Drawing.Color.Black
        LabelAppearance20.TextHAlignAsString = "Center"
        LabelAppearance20.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku11No.Appearance = LabelAppearance20
        Me.lblIppanKingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku11No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        locPoint = New System.Drawing.Point(184, 306)
        Me.lblIppanKingaku11No.Location = locPoint
        Me.lblIppanKingaku11No.Name = "lblIppanKingaku11No"
        Me.lblIppanKingaku11No.RightToLeft = System.Windows.Forms.RightToLeft.No
        sizeData = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku11No.Size = sizeData
        Me.lblIppanKingaku11No.TabIndex = 1242
        Me.lblIppanKingaku11No.Text = "⑪"
        '
        'lblKaniKingaku11x1
        '
        LabelAppearance21.BorderColor = System.Drawing.Color.Black
        LabelAppearance21.TextHAlignAsString = "Center"
        LabelAppearance21.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku11x1.Appearance = LabelAppearance21
        Me.lblKaniKingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku11x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku11x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku11x1.JustifyPaddingRight = 10
        locPoint = New System.Drawing.Point(5, 306)
        Me.lblKaniKingaku11x1.Location = locPoint
        Me.lblKaniKingaku11x1.Name = "lblKaniKingaku11x1"
        sizeData = New System.Drawing.Size(180, 31)
        Me.lblKaniKingaku11x1.Size = sizeData
        Me.lblKaniKingaku11x1.TabIndex = 1241
        Me.lblKaniKingaku11x1.Text = "納　 　付　 　税　 　額　　(⑨－⑩)"
        '
        'lblIppanKingaku10No
        '
        LabelAppearance22.BorderColor = System.Drawing.Color.Black
        LabelAppearance22.TextHAlignAsString = "Center"
        LabelAppearance22.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku10No.Appearance = LabelAppearance22
        Me.lblIppanKingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku10No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        locPoint = New System.Drawing.Point(184, 282)
        Me.lblIppanKingaku10No.Location = locPoint
        Me.lblIppanKingaku10No.Name = "lblIppanKingaku10No"
        Me.lblIppanKingaku10No.RightToLeft = System.Windows.Forms.RightToLeft.No
        sizeData = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku10No.Size = sizeData
        Me.lblIppanKingaku10No.TabIndex = 1227
        Me.lblIppanKingaku10No.Text = "⑩"
        '
        'lblKaniKingaku10x1
        '
        LabelAppearance23.BorderColor = System.Drawing.Color.Black
        LabelAppearance23.TextHAlignAsString = "Center"
        LabelAppearance23.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku10x1.Appearance = LabelAppearance23
        Me.lblKaniKingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku10x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku10x1.JustifyFull = True
        Me.lblKaniKingaku10x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku10x1.JustifyPaddingRight = 10
        locPoint = New System.Drawing.Point(5, 282)
        Me.lblKaniKingaku10x1.Location = locPoint
        Me.lblKaniKingaku10x1.Name = "lblKaniKingaku10x1"
        sizeData = New System.Drawing.Size(180, 25)
        Me.lblKaniKingaku10x1.Size = sizeData
        Me.lblKaniKingaku10x1.TabIndex = 1226
        Me.lblKaniKingaku10x1.Text = "中間納付税額"
        '
        'lblIppanKingaku9No
        '
        LabelAppearance24.BorderColor = System.Drawing.Color.Black
        LabelAppearance24.TextHAlignAsString = "Center"
        LabelAppearance24.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku9No.Appearance = LabelAppearance24
        Me.lblIppanKingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku9No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        locPoint = New System.Drawing.Point(184, 252)
        Me.lblIppanKingaku9No.Location = locPoint
        Me.lblIppanKingaku9No.Name = "lblIppanKingaku9No"
        Me.lblIppanKingaku9No.RightToLeft = System.Windows.Forms.RightToLeft.No
        sizeData = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku9No.Size = sizeData
        Me.lblIppanKingaku9No.TabIndex = 1222
        Me.lblIppanKingaku9No.Text = "⑨"
        '
        'lblKaniKingaku9x1
        '
        LabelAppearance25.BorderColor = System.Drawing.Color.Black
        LabelAppearance25.TextHAlignAsString = "Center"
        LabelAppearance25.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku9x1.Appearance = LabelAppearance25
        Me.lblKaniKingaku9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku9x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku9x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku9x1.JustifyPaddingRight = 10
        locPoint = New System.Drawing.Point(5, 252)
        Me.lblKaniKingaku9x1.Location = locPoint
        Me.lblKaniKingaku9x1.Name = "lblKaniKingaku9x1"
        sizeData = New System.Drawing.Size(180, 31)
        Me.lblKaniKingaku9x1.Size = sizeData
        Me.lblKaniKingaku9x1.TabIndex = 1221
        Me.lblKaniKingaku9x1.Text = "差　　 引　　 税 　　額　　(②＋③－⑦)"
        '
        'txtKaniKingaku4
        '
        Me.txtKaniKingaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub

End Class
