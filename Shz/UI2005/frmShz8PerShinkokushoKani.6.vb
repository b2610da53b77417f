Partial Public Class frmShz8PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

#Region "Designer"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MiddleRight
        Me.JalnorexLine14.Location = New System.Drawing.Point(208, 438)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine14.TabIndex = 1277
        Me.JalnorexLine14.TabStop = False
        '
        'txtKaniKingaku15
        '
        Me.txtKaniKingaku15.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku15.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKaniKingaku15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku15.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku15.Location = New System.Drawing.Point(216, 416)
        Me.txtKaniKingaku15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku15.Name = "txtKaniKingaku15"
        Me.txtKaniKingaku15.ReadOnly = True
        Me.txtKaniKingaku15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaniKingaku15.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku15.TabIndex = 14
        Me.txtKaniKingaku15.Value = Nothing
        '
        'lblBango14
        '
        Appearance34.BorderColor = System.Drawing.Color.Black
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblBango14.Appearance = Appearance34
        Me.lblBango14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango14.Location = New System.Drawing.Point(384, 414)
        Me.lblBango14.Name = "lblBango14"
        Me.lblBango14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango14.Size = New System.Drawing.Size(25, 25)
        Me.lblBango14.TabIndex = 1271
        Me.lblBango14.Text = "21"
        '
        'lblKaniKingaku15x2
        '
        Appearance35.BorderColor = System.Drawing.Color.Black
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku15x2.Appearance = Appearance35
        Me.lblKaniKingaku15x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku15x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku15x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku15x2.Location = New System.Drawing.Point(184, 414)
        Me.lblKaniKingaku15x2.Name = "lblKaniKingaku15x2"
        Me.lblKaniKingaku15x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku15x2.Size = New System.Drawing.Size(25, 25)
        Me.lblKaniKingaku15x2.TabIndex = 1270
        Me.lblKaniKingaku15x2.Text = "⑮"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MiddleRight
        Me.JalnorexLine13.Location = New System.Drawing.Point(208, 414)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine13.TabIndex = 1273
        Me.JalnorexLine13.TabStop = False
        '
        'lblBango13
        '
        Appearance36.BorderColor = System.Drawing.Color.Black
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblBango13.Appearance = Appearance36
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
        'lblKaniKingaku14x2
        '
        Appearance37.BorderColor = System.Drawing.Color.Black
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku14x2.Appearance = Appearance37
        Me.lblKaniKingaku14x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku14x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku14x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku14x2.Location = New System.Drawing.Point(184, 390)
        Me.lblKaniKingaku14x2.Name = "lblKaniKingaku14x2"
        Me.lblKaniKingaku14x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku14x2.Size = New System.Drawing.Size(25, 25)
        Me.lblKaniKingaku14x2.TabIndex = 1263
        Me.lblKaniKingaku14x2.Text = "⑭"
        '
        'lblKaniKingaku14x1
        '
        Appearance38.BorderColor = System.Drawing.Color.Black
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku14x1.Appearance = Appearance38
        Me.lblKaniKingaku14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku14x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku14x1.JustifyFull = True
        Me.lblKaniKingaku14x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku14x1.JustifyPaddingRight = 5
        Me.lblKaniKingaku14x1.Location = New System.Drawing.Point(79, 390)
        Me.lblKaniKingaku14x1.Name = "lblKaniKingaku14x1"
        Me.lblKaniKingaku14x1.Size = New System.Drawing.Size(106, 25)
        Me.lblKaniKingaku14x1.TabIndex = 1262
        Me.lblKaniKingaku14x1.Text = "差引納付税額"
        '
        'lblKaniKingaku13x1
        '
        Appearance39.BorderColor = System.Drawing.Color.Black
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku13x1.Appearance = Appearance39
        Me.lblKaniKingaku13x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku13x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku13x1.JustifyFull = True
        Me.lblKaniKingaku13x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku13x1.JustifyPaddingRight = 5
        Me.lblKaniKingaku13x1.Location = New System.Drawing.Point(79, 366)
        Me.lblKaniKingaku13x1.Name = "lblKaniKingaku13x1"
        Me.lblKaniKingaku13x1.Size = New System.Drawing.Size(106, 25)
        Me.lblKaniKingaku13x1.TabIndex = 1261
        Me.lblKaniKingaku13x1.Text = "既確定税額"
        '
        'lblBango12
        '
        Appearance40.BorderColor = System.Drawing.Color.Black
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblBango12.Appearance = Appearance40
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
        'txtKaniKingaku13
        '
        Me.txtKaniKingaku13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku13.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKaniKingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku13.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku13.Location = New System.Drawing.Point(216, 368)
        Me.txtKaniKingaku13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku13.Name = "txtKaniKingaku13"
        Me.txtKaniKingaku13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaniKingaku13.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku13.TabIndex = 12
        Me.txtKaniKingaku13.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKaniKingaku13.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKaniKingaku13.Value = Nothing
        '
        'lblKaniKingaku13x2
        '
        Appearance41.BorderColor = System.Drawing.Color.Black
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku13x2.Appearance = Appearance41
        Me.lblKaniKingaku13x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku13x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku13x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku13x2.Location = New System.Drawing.Point(184, 366)
        Me.lblKaniKingaku13x2.Name = "lblKaniKingaku13x2"
        Me.lblKaniKingaku13x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku13x2.Size = New System.Drawing.Size(25, 25)
        Me.lblKaniKingaku13x2.TabIndex = 1257
        Me.lblKaniKingaku13x2.Text = "⑬"
        '
        'lblShuseiShinkoku1
        '
        Appearance42.BorderColor = System.Drawing.Color.Black
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblShuseiShinkoku1.Appearance = Appearance42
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
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MiddleRight
        Me.JalnorexLine12.Location = New System.Drawing.Point(208, 366)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine12.TabIndex = 1260
        Me.JalnorexLine12.TabStop = False
        '
        'lblKeta
        '
        Appearance43.BorderColor = System.Drawing.Color.Black
        Appearance43.TextHAlignAsString = "Left"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblKeta.Appearance = Appearance43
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
        Appearance44.BorderColor = System.Drawing.Color.Black
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblBango11.Appearance = Appearance44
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
        'lblKaniKingaku12x2
        '
        Appearance45.BorderColor = System.Drawing.Color.Black
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku12x2.Appearance = Appearance45
        Me.lblKaniKingaku12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku12x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku12x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku12x2.Location = New System.Drawing.Point(184, 336)
        Me.lblKaniKingaku12x2.Name = "lblKaniKingaku12x2"
        Me.lblKaniKingaku12x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku12x2.Size = New System.Drawing.Size(25, 31)
        Me.lblKaniKingaku12x2.TabIndex = 1247
        Me.lblKaniKingaku12x2.Text = "⑫"
        '
        'lblKaniKingaku12x1
        '
        Appearance46.BorderColor = System.Drawing.Color.Black
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku12x1.Appearance = Appearance46
        Me.lblKaniKingaku12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku12x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku12x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku12x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku12x1.Location = New System.Drawing.Point(5, 336)
        Me.lblKaniKingaku12x1.Name = "lblKaniKingaku12x1"
        Me.lblKaniKingaku12x1.Size = New System.Drawing.Size(180, 31)
        Me.lblKaniKingaku12x1.TabIndex = 1246
        Me.lblKaniKingaku12x1.Text = "中 間 納 付 還 付 税 額　　(⑩－⑨)"
        '
        'lblBango10
        '
        Appearance47.BorderColor = System.Drawing.Color.Black
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblBango10.Appearance = Appearance47
        Me.lblBango10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango10.Location = New System.Drawing.Point(384, 306)
        Me.lblBango10.Name = "lblBango10"
        Me.lblBango10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango10.Size = New System.Drawing.Size(25, 31)
        Me.lblBango10.TabIndex = 1244
        Me.lblBango10.Text = "17"
        '
        'lblKaniKingaku11x2
        '
        Appearance48.BorderColor = System.Drawing.Color.Black
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku11x2.Appearance = Appearance48
        Me.lblKaniKingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku11x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku11x2.Location = New System.Drawing.Point(184, 306)
        Me.lblKaniKingaku11x2.Name = "lblKaniKingaku11x2"
        Me.lblKaniKingaku11x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku11x2.Size = New System.Drawing.Size(25, 31)
        Me.lblKaniKingaku11x2.TabIndex = 1242
        Me.lblKaniKingaku11x2.Text = "⑪"
        '
        'lblKaniKingaku11x1
        '
        Appearance49.BorderColor = System.Drawing.Color.Black
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku11x1.Appearance = Appearance49
        Me.lblKaniKingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku11x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku11x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku11x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku11x1.Location = New System.Drawing.Point(5, 306)
        Me.lblKaniKingaku11x1.Name = "lblKaniKingaku11x1"
        Me.lblKaniKingaku11x1.Size = New System.Drawing.Size(180, 31)
        Me.lblKaniKingaku11x1.TabIndex = 1241
        Me.lblKaniKingaku11x1.Text = "納　 　付　 　税　 　額　　(⑨－⑩)"
        '
        'lblBango9
        '
        Appearance50.BorderColor = System.Drawing.Color.Black
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblBango9.Appearance = Appearance50
        Me.lblBango9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango9.Location = New System.Drawing.Point(384, 282)
        Me.lblBango9.Name = "lblBango9"
        Me.lblBango9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango9.Size = New System.Drawing.Size(25, 25)
        Me.lblBango9.TabIndex = 1229
        Me.lblBango9.Text = "16"
        '
        'lblKaniKingaku10x2
        '
        Appearance51.BorderColor = System.Drawing.Color.Black
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku10x2.Appearance = Appearance51
        Me.lblKaniKingaku10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku10x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku10x2.Location = New System.Drawing.Point(184, 282)
        Me.lblKaniKingaku10x2.Name = "lblKaniKingaku10x2"
        Me.lblKaniKingaku10x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku10x2.Size = New System.Drawing.Size(25, 25)
        Me.lblKaniKingaku10x2.TabIndex = 1227
        Me.lblKaniKingaku10x2.Text = "⑩"
        '
        'lblKaniKingaku10x1
        '
        Appearance52.BorderColor = System.Drawing.Color.Black
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku10x1.Appearance = Appearance52
        Me.lblKaniKingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku10x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku10x1.JustifyFull = True
        Me.lblKaniKingaku10x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku10x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku10x1.Location = New System.Drawing.Point(5, 282)
        Me.lblKaniKingaku10x1.Name = "lblKaniKingaku10x1"
        Me.lblKaniKingaku10x1.Size = New System.Drawing.Size(180, 25)
        Me.lblKaniKingaku10x1.TabIndex = 1226
        Me.lblKaniKingaku10x1.Text = "中間納付税額"
        '
        'lblBango8
        '
        Appearance53.BorderColor = System.Drawing.Color.Black
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblBango8.Appearance = Appearance53
        Me.lblBango8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango8.Location = New System.Drawing.Point(384, 252)
        Me.lblBango8.Name = "lblBango8"
        Me.lblBango8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango8.Size = New System.Drawing.Size(25, 31)
        Me.lblBango8.TabIndex = 1225
        Me.lblBango8.Text = "15"
        '
        'lblKaniKingaku9x2
        '
        Appearance54.BorderColor = System.Drawing.Color.Black
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku9x2.Appearance = Appearance54
        Me.lblKaniKingaku9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku9x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku9x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku9x2.Location = New System.Drawing.Point(184, 252)
        Me.lblKaniKingaku9x2.Name = "lblKaniKingaku9x2"
        Me.lblKaniKingaku9x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku9x2.Size = New System.Drawing.Size(25, 31)
        Me.lblKaniKingaku9x2.TabIndex = 1222
        Me.lblKaniKingaku9x2.Text = "⑨"
        '
        'lblKaniKingaku9x1
        '
        Appearance55.BorderColor = System.Drawing.Color.Black
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku9x1.Appearance = Appearance55
        Me.lblKaniKingaku9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku9x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku9x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku9x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku9x1.Location = New System.Drawing.Point(5, 252)
        Me.lblKaniKingaku9x1.Name = "lblKaniKingaku9x1"
        Me.lblKaniKingaku9x1.Size = New System.Drawing.Size(180, 31)
        Me.lblKaniKingaku9x1.TabIndex = 1221
        Me.lblKaniKingaku9x1.Text = "差　　 引　　 税 　　額　　(②＋③－⑦)"
        '
        'txtKaniKingaku4
        '
        Me.txtKaniKingaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKaniKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku4.Location = New System.Drawing.Point(216, 116)
        Me.txtKaniKingaku4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku4.Name = "txtKaniKingaku4"
        Me.txtKaniKingaku4.ReadOnly = True
        Me.txtKaniKingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaniKingaku4.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku4.TabIndex = 3
        Me.txtKaniKingaku4.Value = Nothing
        '
        'txtKaniKingaku3
        '
        Me.txtKaniKingaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKaniKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku3.Location = New System.Drawing.Point(216, 92)
        Me.txtKaniKingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku3.Name = "txtKaniKingaku3"
        Me.txtKaniKingaku3.ReadOnly = True
        Me.txtKaniKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaniKingaku3.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku3.TabIndex = 2
        Me.txtKaniKingaku3.Value = Nothing
        '
        'txtKaniKingaku2
        '
        Me.txtKaniKingaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKaniKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku2.Location = New System.Drawing.Point(216, 68)
        Me.txtKaniKingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku2.Name = "txtKaniKingaku2"
        Me.txtKaniKingaku2.ReadOnly = True
        Me.txtKaniKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaniKingaku2.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku2.TabIndex = 1
        Me.txtKaniKingaku2.Value = Nothing

    End Sub


#End Region

End Class
