Partial Public Class frmShz10PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblJotoWarigaku
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblJotoWarigaku.Appearance = Appearance1
        Me.lblJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJotoWarigaku.JustifyPaddingLeft = 5
        Me.lblJotoWarigaku.JustifyPaddingRight = 5
        Me.lblJotoWarigaku.Location = New System.Drawing.Point(5, 558)
        Me.lblJotoWarigaku.Name = "lblJotoWarigaku"
        Me.lblJotoWarigaku.Size = New System.Drawing.Size(23, 59)
        Me.lblJotoWarigaku.TabIndex = 1290
        Me.lblJotoWarigaku.Text = "譲渡割額"
        '
        'lblBango17
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblBango17.Appearance = Appearance2
        Me.lblBango17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango17.Location = New System.Drawing.Point(384, 528)
        Me.lblBango17.Name = "lblBango17"
        Me.lblBango17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango17.Size = New System.Drawing.Size(25, 31)
        Me.lblBango17.TabIndex = 1287
        Me.lblBango17.Text = "52"
        '
        'lblIppanKingaku18No
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku18No.Appearance = Appearance3
        Me.lblIppanKingaku18No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku18No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku18No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku18No.Location = New System.Drawing.Point(184, 528)
        Me.lblIppanKingaku18No.Name = "lblIppanKingaku18No"
        Me.lblIppanKingaku18No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku18No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku18No.TabIndex = 1286
        Me.lblIppanKingaku18No.Text = "⑱"
        '
        'lblBango16
        '
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblBango16.Appearance = Appearance4
        Me.lblBango16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango16.Location = New System.Drawing.Point(384, 498)
        Me.lblBango16.Name = "lblBango16"
        Me.lblBango16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango16.Size = New System.Drawing.Size(25, 31)
        Me.lblBango16.TabIndex = 1284
        Me.lblBango16.Text = "51"
        '
        'lblIppanKingaku17No
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku17No.Appearance = Appearance8
        Me.lblIppanKingaku17No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku17No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku17No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku17No.Location = New System.Drawing.Point(184, 498)
        Me.lblIppanKingaku17No.Name = "lblIppanKingaku17No"
        Me.lblIppanKingaku17No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku17No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku17No.TabIndex = 1282
        Me.lblIppanKingaku17No.Text = "⑰"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine15.Location = New System.Drawing.Point(208, 498)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine15.TabIndex = 1285
        Me.JalnorexLine15.TabStop = False
        '
        'lblIppanKingaku18x1
        '
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku18x1.Appearance = Appearance13
        Me.lblIppanKingaku18x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku18x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku18x1.JustifyFull = True
        Me.lblIppanKingaku18x1.JustifyPaddingLeft = 1
        Me.lblIppanKingaku18x1.JustifyPaddingRight = 1
        Me.lblIppanKingaku18x1.Location = New System.Drawing.Point(79, 528)
        Me.lblIppanKingaku18x1.Name = "lblIppanKingaku18x1"
        Me.lblIppanKingaku18x1.Size = New System.Drawing.Size(106, 31)
        Me.lblIppanKingaku18x1.TabIndex = 1281
        Me.lblIppanKingaku18x1.Text = "差引税額"
        '
        'lblIppanKingaku17x1
        '
        Appearance14.BorderColor = System.Drawing.Color.Black
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku17x1.Appearance = Appearance14
        Me.lblIppanKingaku17x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku17x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku17x1.JustifyFull = True
        Me.lblIppanKingaku17x1.JustifyPaddingLeft = 1
        Me.lblIppanKingaku17x1.JustifyPaddingRight = 1
        Me.lblIppanKingaku17x1.Location = New System.Drawing.Point(79, 498)
        Me.lblIppanKingaku17x1.Name = "lblIppanKingaku17x1"
        Me.lblIppanKingaku17x1.Size = New System.Drawing.Size(106, 31)
        Me.lblIppanKingaku17x1.TabIndex = 1280
        Me.lblIppanKingaku17x1.Text = "控除不足還付税額"
        '
        'lblChihoShohizeiKazeihyojun
        '
        Appearance15.BorderColor = System.Drawing.Color.Black
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblChihoShohizeiKazeihyojun.Appearance = Appearance15
        Me.lblChihoShohizeiKazeihyojun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShohizeiKazeihyojun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoShohizeiKazeihyojun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizeiKazeihyojun.JustifyPaddingLeft = 5
        Me.lblChihoShohizeiKazeihyojun.JustifyPaddingRight = 5
        Me.lblChihoShohizeiKazeihyojun.Location = New System.Drawing.Point(5, 498)
        Me.lblChihoShohizeiKazeihyojun.Name = "lblChihoShohizeiKazeihyojun"
        Me.lblChihoShohizeiKazeihyojun.Size = New System.Drawing.Size(75, 61)
        Me.lblChihoShohizeiKazeihyojun.TabIndex = 1279
        Me.lblChihoShohizeiKazeihyojun.Text = "地方消費税の課税標準となる消費税　　　額"
        '
        'lblChihoShohizeiKeisan
        '
        Appearance16.BorderColor = System.Drawing.Color.Black
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblChihoShohizeiKeisan.Appearance = Appearance16
        Me.lblChihoShohizeiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShohizeiKeisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoShohizeiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizeiKeisan.JustifyFull = True
        Me.lblChihoShohizeiKeisan.JustifyPaddingLeft = 20
        Me.lblChihoShohizeiKeisan.JustifyPaddingRight = 20
        Me.lblChihoShohizeiKeisan.Location = New System.Drawing.Point(5, 474)
        Me.lblChihoShohizeiKeisan.Name = "lblChihoShohizeiKeisan"
        Me.lblChihoShohizeiKeisan.Size = New System.Drawing.Size(404, 25)
        Me.lblChihoShohizeiKeisan.TabIndex = 1278
        Me.lblChihoShohizeiKeisan.Text = "この申告書による地方消費税の税額の計算"
        '
        'txtIppanKingaku16
        '
        Me.txtIppanKingaku16.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku16.ClearAction = GrapeCity.Win.Input.ClearAction.Disable
        Me.txtIppanKingaku16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku16.Location = New System.Drawing.Point(216, 449)
        Me.txtIppanKingaku16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku16.Name = "txtIppanKingaku16"
        Me.txtIppanKingaku16.ReadOnly = True
        Me.txtIppanKingaku16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku16.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku16.TabIndex = 15
        Me.txtIppanKingaku16.Value = Nothing
        '
        'lblBango15
        '
        Appearance17.BorderColor = System.Drawing.Color.Black
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblBango15.Appearance = Appearance17
        Me.lblBango15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango15.Location = New System.Drawing.Point(384, 444)
        Me.lblBango15.Name = "lblBango15"
        Me.lblBango15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango15.Size = New System.Drawing.Size(25, 31)
        Me.lblBango15.TabIndex = 1275
        Me.lblBango15.Text = "22"
        '
        'lblIppanKingaku16No
        '
        Appearance18.BorderColor = System.Drawing.Color.Black
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku16No.Appearance = Appearance18
        Me.lblIppanKingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku16No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku16No.Location = New System.Drawing.Point(184, 444)
        Me.lblIppanKingaku16No.Name = "lblIppanKingaku16No"
        Me.lblIppanKingaku16No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku16No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku16No.TabIndex = 1274
        Me.lblIppanKingaku16No.Text = "⑯"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine14.Location = New System.Drawing.Point(208, 444)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine14.TabIndex = 1277
        Me.JalnorexLine14.TabStop = False
        '
        'txtIppanKingaku15
        '
        Me.txtIppanKingaku15.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku15.ClearAction = GrapeCity.Win.Input.ClearAction.Disable
        Me.txtIppanKingaku15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku15.Location = New System.Drawing.Point(216, 419)
        Me.txtIppanKingaku15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku15.Name = "txtIppanKingaku15"
        Me.txtIppanKingaku15.ReadOnly = True
        Me.txtIppanKingaku15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku15.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku15.TabIndex = 14
        Me.txtIppanKingaku15.Value = Nothing
        '
        'lblBango14
        '
        Appearance19.BorderColor = System.Drawing.Color.Black
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblBango14.Appearance = Appearance19
        Me.lblBango14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango14.Location = New System.Drawing.Point(384, 414)
        Me.lblBango14.Name = "lblBango14"
        Me.lblBango14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango14.Size = New System.Drawing.Size(25, 31)
        Me.lblBango14.TabIndex = 1271
        Me.lblBango14.Text = "21"
        '
        'lblIppanKingaku15No
        '
        Appearance20.BorderColor = System.Drawing.Color.Black
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku15No.Appearance = Appearance20
        Me.lblIppanKingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku15No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku15No.Location = New System.Drawing.Point(184, 414)
        Me.lblIppanKingaku15No.Name = "lblIppanKingaku15No"
        Me.lblIppanKingaku15No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku15No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku15No.TabIndex = 1270
        Me.lblIppanKingaku15No.Text = "⑮"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine13.Location = New System.Drawing.Point(208, 414)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine13.TabIndex = 1273
        Me.JalnorexLine13.TabStop = False
        '
        'lblIppanKingaku16x1
        '
        Appearance21.BorderColor = System.Drawing.Color.Black
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku16x1.Appearance = Appearance21
        Me.lblIppanKingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku16x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku16x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku16x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku16x1.Location = New System.Drawing.Point(79, 444)
        Me.lblIppanKingaku16x1.Name = "lblIppanKingaku16x1"
        Me.lblIppanKingaku16x1.Size = New System.Drawing.Size(106, 31)
        Me.lblIppanKingaku16x1.TabIndex = 1269
        Me.lblIppanKingaku16x1.Text = "資 産 の 譲 渡等 の対価 の額"
        '
        'lblIppanKingaku15x1
        '
        Appearance22.BorderColor = System.Drawing.Color.Black
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku15x1.Appearance = Appearance22
        Me.lblIppanKingaku15x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku15x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku15x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku15x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku15x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku15x1.Location = New System.Drawing.Point(79, 414)
        Me.lblIppanKingaku15x1.Name = "lblIppanKingaku15x1"
        Me.lblIppanKingaku15x1.Size = New System.Drawing.Size(106, 31)
        Me.lblIppanKingaku15x1.TabIndex = 1268
        Me.lblIppanKingaku15x1.Text = "課税資産の譲渡等 の対価 の額"
        '
        'lblKazeiuriageWariai1
        '
        Appearance23.BorderColor = System.Drawing.Color.Black
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKazeiuriageWariai1.Appearance = Appearance23
        Me.lblKazeiuriageWariai1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiuriageWariai1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiuriageWariai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiuriageWariai1.JustifyPaddingLeft = 5
        Me.lblKazeiuriageWariai1.JustifyPaddingRight = 5
        Me.lblKazeiuriageWariai1.Location = New System.Drawing.Point(5, 414)
        Me.lblKazeiuriageWariai1.Name = "lblKazeiuriageWariai1"
        Me.lblKazeiuriageWariai1.Size = New System.Drawing.Size(75, 61)
        Me.lblKazeiuriageWariai1.TabIndex = 1267
        Me.lblKazeiuriageWariai1.Text = "課税売上　割　　合"
        '
        'lblBango13
        '
        Appearance24.BorderColor = System.Drawing.Color.Black
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblBango13.Appearance = Appearance24
        Me.lblBango13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango13.Location = New System.Drawing.Point(384, 390)
        Me.lblBango13.Name = "lblBango13"
        Me.lblBango13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango13.Size = New System.Drawing.Size(25, 25)
        Me.lblBango13.TabIndex = 1264
        Me.lblBango13.Text = "20"
        '
        'lblIppanKingaku14No
        '
        Appearance25.BorderColor = System.Drawing.Color.Black
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku14No.Appearance = Appearance25
        Me.lblIppanKingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku14No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku14No.Location = New System.Drawing.Point(184, 390)
        Me.lblIppanKingaku14No.Name = "lblIppanKingaku14No"
        Me.lblIppanKingaku14No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku14No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku14No.TabIndex = 1263
        Me.lblIppanKingaku14No.Text = "⑭"
        '
        'lblIppanKingaku14x1
        '
        Appearance26.BorderColor = System.Drawing.Color.Black
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku14x1.Appearance = Appearance26
        Me.lblIppanKingaku14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku14x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku14x1.JustifyFull = True
        Me.lblIppanKingaku14x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku14x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku14x1.Location = New System.Drawing.Point(79, 390)
        Me.lblIppanKingaku14x1.Name = "lblIppanKingaku14x1"
        Me.lblIppanKingaku14x1.Size = New System.Drawing.Size(106, 25)
        Me.lblIppanKingaku14x1.TabIndex = 1262
        Me.lblIppanKingaku14x1.Text = "差引納付税額"
        '
        'lblIppanKingaku13x1
        '
        Appearance27.BorderColor = System.Drawing.Color.Black
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku13x1.Appearance = Appearance27
        Me.lblIppanKingaku13x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku13x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku13x1.JustifyFull = True
        Me.lblIppanKingaku13x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku13x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku13x1.Location = New System.Drawing.Point(79, 366)
        Me.lblIppanKingaku13x1.Name = "lblIppanKingaku13x1"
        Me.lblIppanKingaku13x1.Size = New System.Drawing.Size(106, 25)
        Me.lblIppanKingaku13x1.TabIndex = 1261
        Me.lblIppanKingaku13x1.Text = "既確定税額"
        '
        'lblBango12
        '
        Appearance28.BorderColor = System.Drawing.Color.Black
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblBango12.Appearance = Appearance28
        Me.lblBango12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango12.Location = New System.Drawing.Point(384, 366)
        Me.lblBango12.Name = "lblBango12"
        Me.lblBango12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango12.Size = New System.Drawing.Size(25, 25)
        Me.lblBango12.TabIndex = 1259
        Me.lblBango12.Text = "19"
        '
        'txtIppanKingaku13
        '
        Me.txtIppanKingaku13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku13.ClearAction = GrapeCity.Win.Input.ClearAction.Disable
        Me.txtIppanKingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtIppanKingaku13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtIppanKingaku13.Location = New System.Drawing.Point(216, 368)
        Me.txtIppanKingaku13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku13.Name = "txtIppanKingaku13"
        Me.txtIppanKingaku13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku13.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku13.TabIndex = 12
        Me.txtIppanKingaku13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtIppanKingaku13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtIppanKingaku13.Value = Nothing
        '
        'lblIppanKingaku13No
        '
        Appearance29.BorderColor = System.Drawing.Color.Black
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku13No.Appearance = Appearance29
        Me.lblIppanKingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku13No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku13No.Location = New System.Drawing.Point(184, 366)
        Me.lblIppanKingaku13No.Name = "lblIppanKingaku13No"
        Me.lblIppanKingaku13No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku13No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku13No.TabIndex = 1257
        Me.lblIppanKingaku13No.Text = "⑬"
        '
        'lblShuseiShinkoku1
        '
        Appearance30.BorderColor = System.Drawing.Color.Black
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblShuseiShinkoku1.Appearance = Appearance30
        Me.lblShuseiShinkoku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuseiShinkoku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShuseiShinkoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiShinkoku1.JustifyPaddingLeft = 5
        Me.lblShuseiShinkoku1.JustifyPaddingRight = 5
        Me.lblShuseiShinkoku1.Location = New System.Drawing.Point(5, 366)
        Me.lblShuseiShinkoku1.Name = "lblShuseiShinkoku1"
        Me.lblShuseiShinkoku1.Size = New System.Drawing.Size(75, 49)
        Me.lblShuseiShinkoku1.TabIndex = 1256
        Me.lblShuseiShinkoku1.Text = "この申告書　が修正申告である場合"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine12.Location = New System.Drawing.Point(208, 366)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine12.TabIndex = 1260
        Me.JalnorexLine12.TabStop = False
        '
        'lblKeta
        '
        Appearance31.BorderColor = System.Drawing.Color.Black
        Appearance31.TextHAlignAsString = "Left"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKeta.Appearance = Appearance31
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
        Appearance32.BorderColor = System.Drawing.Color.Black
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblBango11.Appearance = Appearance32
        Me.lblBango11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango11.Location = New System.Drawing.Point(384, 336)
        Me.lblBango11.Name = "lblBango11"
        Me.lblBango11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango11.Size = New System.Drawing.Size(25, 31)
        Me.lblBango11.TabIndex = 1249
        Me.lblBango11.Text = "18"
        '
        'lblIppanKingaku12No
        '
        Appearance33.BorderColor = System.Drawing.Color.Black
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku12No.Appearance = Appearance33
        Me.lblIppanKingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku12No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku12No.Location = New System.Drawing.Point(184, 336)
        Me.lblIppanKingaku12No.Name = "lblIppanKingaku12No"
        Me.lblIppanKingaku12No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku12No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku12No.TabIndex = 1247
        Me.lblIppanKingaku12No.Text = "⑫"
    End Sub

End Class
