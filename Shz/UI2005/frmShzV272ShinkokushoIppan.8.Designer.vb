Partial Class frmShzV272ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

#Region "コンポーネント デザイナーで生成されたコード"
    ''' <summary>
    ''' デザイナーサポートに必要なメソッドです。
    ''' このメソッドの内容を
    ''' コード エディターで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblIppanKingaku14No
        '
        Me.lblIppanKingaku14No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku14No.TabIndex = 1263
        Me.lblIppanKingaku14No.Text = "⑭"
        '
        'lblIppanKingaku14x1
        '
        appearance1.BorderColor = System.Drawing.Color.Black
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku14x1.Appearance = appearance1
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
        appearance29.BorderColor = System.Drawing.Color.Black
        appearance29.TextHAlignAsString = "Center"
        appearance29.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku13x1.Appearance = appearance29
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
        appearance30.BorderColor = System.Drawing.Color.Black
        appearance30.TextHAlignAsString = "Center"
        appearance30.TextVAlignAsString = "Middle"
        Me.lblBango12.Appearance = appearance30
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
        Me.txtIppanKingaku13.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToMinimum
        Me.txtIppanKingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtIppanKingaku13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtIppanKingaku13.Location = New System.Drawing.Point(216, 368)
        Me.txtIppanKingaku13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku13.Name = "txtIppanKingaku13"
        Me.txtIppanKingaku13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku13.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku13.TabIndex = 12
        Me.txtIppanKingaku13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtIppanKingaku13.Value = Nothing
        '
        'lblIppanKingaku13No
        '
        appearance31.BorderColor = System.Drawing.Color.Black
        appearance31.TextHAlignAsString = "Center"
        appearance31.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku13No.Appearance = appearance31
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
        appearance32.BorderColor = System.Drawing.Color.Black
        appearance32.TextHAlignAsString = "Center"
        appearance32.TextVAlignAsString = "Middle"
        Me.lblShuseiShinkoku1.Appearance = appearance32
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
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DashDot
        Me.JalnorexLine12.Location = New System.Drawing.Point(208, 366)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine12.TabIndex = 1260
        Me.JalnorexLine12.TabStop = False
        '
        'lblKeta
        '
        appearance33.BorderColor = System.Drawing.Color.Black
        appearance33.TextHAlignAsString = "Left"
        appearance33.TextVAlignAsString = "Middle"
        Me.lblKeta.Appearance = appearance33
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
        appearance34.BorderColor = System.Drawing.Color.Black
        appearance34.TextHAlignAsString = "Center"
        appearance34.TextVAlignAsString = "Middle"
        Me.lblBango11.Appearance = appearance34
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
        appearance35.BorderColor = System.Drawing.Color.Black
        appearance35.TextHAlignAsString = "Center"
        appearance35.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku12No.Appearance = appearance35
        Me.lblIppanKingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku12No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku12No.Location = New System.Drawing.Point(184, 336)
        Me.lblIppanKingaku12No.Name = "lblIppanKingaku12No"
        Me.lblIppanKingaku12No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku12No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku12No.TabIndex = 1247
        Me.lblIppanKingaku12No.Text = "⑫"
        '
        'lblIppanKingaku12x1
        '
        appearance36.BorderColor = System.Drawing.Color.Black
        appearance36.TextHAlignAsString = "Center"
        appearance36.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku12x1.Appearance = appearance36
        Me.lblIppanKingaku12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku12x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku12x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku12x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku12x1.Location = New System.Drawing.Point(5, 336)
        Me.lblIppanKingaku12x1.Name = "lblIppanKingaku12x1"
        Me.lblIppanKingaku12x1.Size = New System.Drawing.Size(180, 31)
        Me.lblIppanKingaku12x1.TabIndex = 1246
        Me.lblIppanKingaku12x1.Text = "中 間 納 付 還 付 税 額　　(⑩－⑨)"
        '
        'lblBango10
        '
        appearance37.BorderColor = System.Drawing.Color.Black
        appearance37.TextHAlignAsString = "Center"
        appearance37.TextVAlignAsString = "Middle"
        Me.lblBango10.Appearance = appearance37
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
        'lblIppanKingaku11No
        '
        appearance38.BorderColor = System.Drawing.Color.Black
        appearance38.TextHAlignAsString = "Center"
        appearance38.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku11No.Appearance = appearance38
        Me.lblIppanKingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku11No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku11No.Location = New System.Drawing.Point(184, 306)
        Me.lblIppanKingaku11No.Name = "lblIppanKingaku11No"
        Me.lblIppanKingaku11No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku11No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku11No.TabIndex = 1242
        Me.lblIppanKingaku11No.Text = "⑪"
        '
        'lblIppanKingaku11x1
        '
        appearance39.BorderColor = System.Drawing.Color.Black
        appearance39.TextHAlignAsString = "Center"
        appearance39.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku11x1.Appearance = appearance39
        Me.lblIppanKingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku11x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku11x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku11x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku11x1.Location = New System.Drawing.Point(5, 306)
        Me.lblIppanKingaku11x1.Name = "lblIppanKingaku11x1"
        Me.lblIppanKingaku11x1.Size = New System.Drawing.Size(180, 31)
        Me.lblIppanKingaku11x1.TabIndex = 1241
        Me.lblIppanKingaku11x1.Text = "納　 　付　 　税　 　額　　(⑨－⑩)"
        '
        'lblBango9
        '
        appearance40.BorderColor = System.Drawing.Color.Black
        appearance40.TextHAlignAsString = "Center"
        appearance40.TextVAlignAsString = "Middle"
        Me.lblBango9.Appearance = appearance40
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
        'lblIppanKingaku10No
        '
        appearance41.BorderColor = System.Drawing.Color.Black
        appearance41.TextHAlignAsString = "Center"
        appearance41.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku10No.Appearance = appearance41
        Me.lblIppanKingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku10No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku10No.Location = New System.Drawing.Point(184, 282)
        Me.lblIppanKingaku10No.Name = "lblIppanKingaku10No"
        Me.lblIppanKingaku10No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku10No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku10No.TabIndex = 1227
        Me.lblIppanKingaku10No.Text = "⑩"
        '
        'lblIppanKingaku10x1
        '
        appearance42.BorderColor = System.Drawing.Color.Black
        appearance42.TextHAlignAsString = "Center"
        appearance42.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku10x1.Appearance = appearance42
        Me.lblIppanKingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku10x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku10x1.JustifyFull = True
        Me.lblIppanKingaku10x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku10x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku10x1.Location = New System.Drawing.Point(5, 282)
        Me.lblIppanKingaku10x1.Name = "lblIppanKingaku10x1"
        Me.lblIppanKingaku10x1.Size = New System.Drawing.Size(180, 25)
        Me.lblIppanKingaku10x1.TabIndex = 1226
        Me.lblIppanKingaku10x1.Text = "中間納付税額"
        '
        'lblBango8
        '
        appearance43.BorderColor = System.Drawing.Color.Black
        appearance43.TextHAlignAsString = "Center"
        appearance43.TextVAlignAsString = "Middle"
        Me.lblBango8.Appearance = appearance43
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
        'lblIppanKingaku9No
        '
        appearance44.BorderColor = System.Drawing.Color.Black
        appearance44.TextHAlignAsString = "Center"
        appearance44.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku9No.Appearance = appearance44
        Me.lblIppanKingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku9No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku9No.Location = New System.Drawing.Point(184, 252)
        Me.lblIppanKingaku9No.Name = "lblIppanKingaku9No"
        Me.lblIppanKingaku9No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku9No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku9No.TabIndex = 1222
        Me.lblIppanKingaku9No.Text = "⑨"
        '
        'lblIppanKingaku9x1
        '
        appearance45.BorderColor = System.Drawing.Color.Black
        appearance45.TextHAlignAsString = "Center"
        appearance45.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku9x1.Appearance = appearance45
        Me.lblIppanKingaku9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku9x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku9x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku9x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku9x1.Location = New System.Drawing.Point(5, 252)
        Me.lblIppanKingaku9x1.Name = "lblIppanKingaku9x1"
        Me.lblIppanKingaku9x1.Size = New System.Drawing.Size(180, 31)
        Me.lblIppanKingaku9x1.TabIndex = 1221
        Me.lblIppanKingaku9x1.Text = "差　　 引　　 税 　　額　　(②＋③－⑦)"
        '
        'txtIppanKingaku4
        '
        Me.txtIppanKingaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToMinimum
        Me.txtIppanKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku4.Location = New System.Drawing.Point(216, 116)
        Me.txtIppanKingaku4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku4.Name = "txtIppanKingaku4"
        Me.txtIppanKingaku4.ReadOnly = True
        Me.txtIppanKingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku4.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku4.TabIndex = 3
        Me.txtIppanKingaku4.Value = Nothing
        '
        'txtIppanKingaku3
        '
        Me.txtIppanKingaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToMinimum
        Me.txtIppanKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku3.Location = New System.Drawing.Point(216, 92)
        Me.txtIppanKingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku3.Name = "txtIppanKingaku3"
        Me.txtIppanKingaku3.ReadOnly = True
        Me.txtIppanKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku3.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku3.TabIndex = 2
        Me.txtIppanKingaku3.Value = Nothing
        '
        'txtIppanKingaku2
        '
        Me.txtIppanKingaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToMinimum
        Me.txtIppanKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku2.Location = New System.Drawing.Point(216, 68)
        Me.txtIppanKingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku2.Name = "txtIppanKingaku2"
        Me.txtIppanKingaku2.ReadOnly = True
        Me.txtIppanKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku2.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku2.TabIndex = 1
        Me.txtIppanKingaku2.Value = Nothing
        '
        'lblBango7
        '
        appearance46.BorderColor = System.Drawing.Color.Black
        appearance46.TextHAlignAsString = "Center"
        appearance46.TextVAlignAsString = "Middle"
        Me.lblBango7.Appearance = appearance46
        Me.lblBango7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango7.Location = New System.Drawing.Point(384, 222)
        Me.lblBango7.Name = "lblBango7"
        Me.lblBango7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango7.Size = New System.Drawing.Size(25, 31)
        Me.lblBango7.TabIndex = 1216
        Me.lblBango7.Text = "13"
        '
        'txtIppanKingaku8
        '
        Me.txtIppanKingaku8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku8.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToMinimum
        Me.txtIppanKingaku8.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku8.Location = New System.Drawing.Point(216, 227)
        Me.txtIppanKingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku8.Name = "txtIppanKingaku8"
        Me.txtIppanKingaku8.ReadOnly = True
        Me.txtIppanKingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku8.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku8.TabIndex = 7
        Me.txtIppanKingaku8.TabStop = False
        Me.txtIppanKingaku8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtIppanKingaku8.Value = Nothing
        '
        'lblIppanKingaku8No
        '
        appearance47.BorderColor = System.Drawing.Color.Black
        appearance47.TextHAlignAsString = "Center"
        appearance47.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku8No.Appearance = appearance47
        Me.lblIppanKingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku8No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku8No.Location = New System.Drawing.Point(184, 222)
        Me.lblIppanKingaku8No.Name = "lblIppanKingaku8No"
        Me.lblIppanKingaku8No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku8No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku8No.TabIndex = 1213
        Me.lblIppanKingaku8No.Text = "⑧"
        '
        'lblIppanKingaku8x1
        '
        appearance48.BorderColor = System.Drawing.Color.Black
        appearance48.TextHAlignAsString = "Center"
        appearance48.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku8x1.Appearance = appearance48
        Me.lblIppanKingaku8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku8x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku8x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku8x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku8x1.Location = New System.Drawing.Point(5, 222)
        Me.lblIppanKingaku8x1.Name = "lblIppanKingaku8x1"
        Me.lblIppanKingaku8x1.Size = New System.Drawing.Size(180, 31)
        Me.lblIppanKingaku8x1.TabIndex = 1212
        Me.lblIppanKingaku8x1.Text = "控 除 不 足 還 付 税 額　　(⑦－②－③)"
        '
        'txtIppanKingaku7
        '
        Me.txtIppanKingaku7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku7.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToMinimum
        Me.txtIppanKingaku7.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku7.Location = New System.Drawing.Point(216, 197)
        Me.txtIppanKingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku7.Name = "txtIppanKingaku7"
        Me.txtIppanKingaku7.ReadOnly = True
    End Sub
#End Region

End Class
