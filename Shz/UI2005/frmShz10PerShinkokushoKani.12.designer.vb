Partial Public Class frmShz10PerShinkokushoKani
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()

        Dim appearance269 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance270 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance272 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance273 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance274 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance275 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance276 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance277 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance278 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance279 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance280 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance281 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance282 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance284 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance285 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance286 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance287 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance288 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance289 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance290 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance292 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance293 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance294 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance295 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance296 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance297 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance298 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance299 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance300 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance301 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblKaniKingaku19x1
        '
        Me.lblKaniKingaku19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku19x1.JustifyFull = True
        Me.lblKaniKingaku19x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku19x1.JustifyPaddingRight = 5
        Me.lblKaniKingaku19x1.Location = New System.Drawing.Point(27, 546)
        Me.lblKaniKingaku19x1.Name = "lblKaniKingaku19x1"
        Me.lblKaniKingaku19x1.Size = New System.Drawing.Size(158, 30)
        Me.lblKaniKingaku19x1.TabIndex = 1291
        Me.lblKaniKingaku19x1.Text = "還付額"
        '
        'lblJotoWarigaku
        '
        Appearance269.BorderColor = System.Drawing.Color.Black
        Appearance269.TextHAlignAsString = "Center"
        Appearance269.TextVAlignAsString = "Middle"
        Me.lblJotoWarigaku.Appearance = Appearance269
        Me.lblJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJotoWarigaku.JustifyPaddingLeft = 5
        Me.lblJotoWarigaku.JustifyPaddingRight = 5
        Me.lblJotoWarigaku.Location = New System.Drawing.Point(5, 546)
        Me.lblJotoWarigaku.Name = "lblJotoWarigaku"
        Me.lblJotoWarigaku.Size = New System.Drawing.Size(23, 59)
        Me.lblJotoWarigaku.TabIndex = 1290
        Me.lblJotoWarigaku.Text = "譲渡割額"
        '
        'lblBango17
        '
        Appearance270.BorderColor = System.Drawing.Color.Black
        Appearance270.TextHAlignAsString = "Center"
        Appearance270.TextVAlignAsString = "Middle"
        Me.lblBango17.Appearance = Appearance270
        Me.lblBango17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango17.Location = New System.Drawing.Point(384, 516)
        Me.lblBango17.Name = "lblBango17"
        Me.lblBango17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango17.Size = New System.Drawing.Size(25, 31)
        Me.lblBango17.TabIndex = 1287
        Me.lblBango17.Text = "52"
        '
        'lblIppanKingaku18No
        '
        Appearance271.BorderColor = System.Drawing.Color.Black
        Appearance271.TextHAlignAsString = "Center"
        Appearance271.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku18No.Appearance = Appearance271
        Me.lblIppanKingaku18No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku18No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku18No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku18No.Location = New System.Drawing.Point(184, 516)
        Me.lblIppanKingaku18No.Name = "lblIppanKingaku18No"
        Me.lblIppanKingaku18No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku18No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku18No.TabIndex = 1286
        Me.lblIppanKingaku18No.Text = "⑱"
        '
        'lblBango16
        '
        Appearance272.BorderColor = System.Drawing.Color.Black
        Appearance272.TextHAlignAsString = "Center"
        Appearance272.TextVAlignAsString = "Middle"
        Me.lblBango16.Appearance = Appearance272
        Me.lblBango16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango16.Location = New System.Drawing.Point(384, 486)
        Me.lblBango16.Name = "lblBango16"
        Me.lblBango16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango16.Size = New System.Drawing.Size(25, 31)
        Me.lblBango16.TabIndex = 1284
        Me.lblBango16.Text = "51"
        '
        'lblIppanKingaku17No
        '
        Appearance273.BorderColor = System.Drawing.Color.Black
        Appearance273.TextHAlignAsString = "Center"
        Appearance273.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku17No.Appearance = Appearance273
        Me.lblIppanKingaku17No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku17No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku17No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku17No.Location = New System.Drawing.Point(184, 486)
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
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OuterBox
        Me.JalnorexLine15.Location = New System.Drawing.Point(208, 486)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine15.TabIndex = 1285
        Me.JalnorexLine15.TabStop = False
        '
        'lblKaniKingaku18x1
        '
        Appearance274.BorderColor = System.Drawing.Color.Black
        Appearance274.TextHAlignAsString = "Center"
        Appearance274.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku18x1.Appearance = Appearance274
        Me.lblKaniKingaku18x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku18x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku18x1.JustifyFull = True
        Me.lblKaniKingaku18x1.JustifyPaddingLeft = 1
        Me.lblKaniKingaku18x1.JustifyPaddingRight = 1
        Me.lblKaniKingaku18x1.Location = New System.Drawing.Point(79, 516)
        Me.lblKaniKingaku18x1.Name = "lblKaniKingaku18x1"
        Me.lblKaniKingaku18x1.Size = New System.Drawing.Size(106, 31)
        Me.lblKaniKingaku18x1.TabIndex = 1281
        Me.lblKaniKingaku18x1.Text = "差引税額"
        '
        'lblKaniKingaku17x1
        '
        Appearance275.BorderColor = System.Drawing.Color.Black
        Appearance275.TextHAlignAsString = "Center"
        Appearance275.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku17x1.Appearance = Appearance275
        Me.lblKaniKingaku17x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku17x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku17x1.JustifyFull = True
        Me.lblKaniKingaku17x1.JustifyPaddingLeft = 1
        Me.lblKaniKingaku17x1.JustifyPaddingRight = 1
        Me.lblKaniKingaku17x1.Location = New System.Drawing.Point(79, 486)
        Me.lblKaniKingaku17x1.Name = "lblKaniKingaku17x1"
        Me.lblKaniKingaku17x1.Size = New System.Drawing.Size(106, 31)
        Me.lblKaniKingaku17x1.TabIndex = 1280
        Me.lblKaniKingaku17x1.Text = "控除不足還付税額"
        '
        'lblChihoShohizeiKazeihyojun
        '
        Appearance276.BorderColor = System.Drawing.Color.Black
        Appearance276.TextHAlignAsString = "Center"
        Appearance276.TextVAlignAsString = "Middle"
        Me.lblChihoShohizeiKazeihyojun.Appearance = Appearance276
        Me.lblChihoShohizeiKazeihyojun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShohizeiKazeihyojun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoShohizeiKazeihyojun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizeiKazeihyojun.JustifyPaddingLeft = 5
        Me.lblChihoShohizeiKazeihyojun.JustifyPaddingRight = 5
        Me.lblChihoShohizeiKazeihyojun.Location = New System.Drawing.Point(5, 486)
        Me.lblChihoShohizeiKazeihyojun.Name = "lblChihoShohizeiKazeihyojun"
        Me.lblChihoShohizeiKazeihyojun.Size = New System.Drawing.Size(75, 61)
        Me.lblChihoShohizeiKazeihyojun.TabIndex = 1279
        Me.lblChihoShohizeiKazeihyojun.Text = "地方消費税の課税標準となる消費税　　　額"
        '
        'lblChihoShohizeiKeisan
        '
        Appearance277.BorderColor = System.Drawing.Color.Black
        Appearance277.TextHAlignAsString = "Center"
        Appearance277.TextVAlignAsString = "Middle"
        Me.lblChihoShohizeiKeisan.Appearance = Appearance277
        Me.lblChihoShohizeiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShohizeiKeisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoShohizeiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizeiKeisan.JustifyFull = True
        Me.lblChihoShohizeiKeisan.JustifyPaddingLeft = 20
        Me.lblChihoShohizeiKeisan.JustifyPaddingRight = 20
        Me.lblChihoShohizeiKeisan.Location = New System.Drawing.Point(5, 462)
        Me.lblChihoShohizeiKeisan.Name = "lblChihoShohizeiKeisan"
        Me.lblChihoShohizeiKeisan.Size = New System.Drawing.Size(404, 25)
        Me.lblChihoShohizeiKeisan.TabIndex = 1278
        Me.lblChihoShohizeiKeisan.Text = "この申告書による地方消費税の税額の計算"
        '
        'lblIppanKingaku16No
        '
        Appearance278.BorderColor = System.Drawing.Color.Black
        Appearance278.TextHAlignAsString = "Center"
        Appearance278.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku16No.Appearance = Appearance278
        Me.lblIppanKingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku16No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku16No.Location = New System.Drawing.Point(184, 438)
        Me.lblIppanKingaku16No.Name = "lblIppanKingaku16No"
        Me.lblIppanKingaku16No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku16No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku16No.TabIndex = 1274
        Me.lblIppanKingaku16No.Text = "⑯"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OuterBox
        Me.JalnorexLine14.Location = New System.Drawing.Point(208, 438)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine14.TabIndex = 1277
        Me.JalnorexLine14.TabStop = False
        '
        'lblBango14
        '
        Appearance279.BorderColor = System.Drawing.Color.Black
        Appearance279.TextHAlignAsString = "Center"
        Appearance279.TextVAlignAsString = "Middle"
        Me.lblBango14.Appearance = Appearance279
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
        'lblIppanKingaku15No
        '
        Appearance280.BorderColor = System.Drawing.Color.Black
        Appearance280.TextHAlignAsString = "Center"
        Appearance280.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku15No.Appearance = Appearance280
        Me.lblIppanKingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku15No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku15No.Location = New System.Drawing.Point(184, 414)
        Me.lblIppanKingaku15No.Name = "lblIppanKingaku15No"
        Me.lblIppanKingaku15No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku15No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku15No.TabIndex = 1270
        Me.lblIppanKingaku15No.Text = "⑮"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OuterBox
        Me.JalnorexLine13.Location = New System.Drawing.Point(208, 414)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine13.TabIndex = 1273
        Me.JalnorexLine13.TabStop = False
        '
        'lblBango13
        '
        Appearance281.BorderColor = System.Drawing.Color.Black
        Appearance281.TextHAlignAsString = "Center"
        Appearance281.TextVAlignAsString = "Middle"
        Me.lblBango13.Appearance = Appearance281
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
        Appearance282.BorderColor = System.Drawing.Color.Black
        Appearance282.TextHAlignAsString = "Center"
        Appearance282.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku14No.Appearance = Appearance282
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
        'lblKaniKingaku14x1
        '
        Appearance284.BorderColor = System.Drawing.Color.Black
        Appearance284.TextHAlignAsString = "Center"
        Appearance284.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku14x1.Appearance = Appearance284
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
        Appearance285.BorderColor = System.Drawing.Color.Black
        Appearance285.TextHAlignAsString = "Center"
        Appearance285.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku13x1.Appearance = Appearance285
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
        Appearance286.BorderColor = System.Drawing.Color.Black
        Appearance286.TextHAlignAsString = "Center"
        Appearance286.TextVAlignAsString = "Middle"
        Me.lblBango12.Appearance = Appearance286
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
        Me.txtKaniKingaku13.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtKaniKingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku13.Location = New System.Drawing.Point(216, 368)
        Me.txtKaniKingaku13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku13.Name = "txtKaniKingaku13"
        Me.txtKaniKingaku13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku13.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku13.TabIndex = 12
        Me.txtKaniKingaku13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaniKingaku13.Value = Nothing
        '
        'lblIppanKingaku13No
        '
        Appearance287.BorderColor = System.Drawing.Color.Black
        Appearance287.TextHAlignAsString = "Center"
        Appearance287.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku13No.Appearance = Appearance287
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
        Appearance288.BorderColor = System.Drawing.Color.Black
        Appearance288.TextHAlignAsString = "Center"
        Appearance288.TextVAlignAsString = "Middle"
        Me.lblShuseiShinkoku1.Appearance = Appearance288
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
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OuterBox
        Me.JalnorexLine12.Location = New System.Drawing.Point(208, 366)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine12.TabIndex = 1260
        Me.JalnorexLine12.TabStop = False
        '
        'lblKeta
        '
        Appearance289.BorderColor = System.Drawing.Color.Black
        Appearance289.TextHAlignAsString = "Left"
        Appearance289.TextVAlignAsString = "Middle"
        Me.lblKeta.Appearance = Appearance289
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
        Appearance290.BorderColor = System.Drawing.Color.Black
        Appearance290.TextHAlignAsString = "Center"
        Appearance290.TextVAlignAsString = "Middle"
        Me.lblBango11.Appearance = Appearance290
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
        Appearance292.BorderColor = System.Drawing.Color.Black
        Appearance292.TextHAlignAsString = "Center"
        Appearance292.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku12No.Appearance = Appearance292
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
        'lblKaniKingaku12x1
        '
        Appearance293.BorderColor = System.Drawing.Color.Black
        Appearance293.TextHAlignAsString = "Center"
        Appearance293.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku12x1.Appearance = Appearance293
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
        Appearance294.BorderColor = System.Drawing.Color.Black
        Appearance294.TextHAlignAsString = "Center"
        Appearance294.TextVAlignAsString = "Middle"
        Me.lblBango10.Appearance = Appearance294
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
        Appearance295.BorderColor = System.Drawing.Color.Black
        Appearance295.TextHAlignAsString = "Center"
        Appearance295.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku11No.Appearance = Appearance295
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
        'lblKaniKingaku11x1
        '
        Appearance296.BorderColor = System.Drawing.Color.Black
        Appearance296.TextHAlignAsString = "Center"
        Appearance296.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku11x1.Appearance = Appearance296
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
        Appearance297.BorderColor = System.Drawing.Color.Black
        Appearance297.TextHAlignAsString = "Center"
        Appearance297.TextVAlignAsString = "Middle"
        Me.lblBango9.Appearance = Appearance297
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
        Appearance298.BorderColor = System.Drawing.Color.Black
        Appearance298.TextHAlignAsString = "Center"
        Appearance298.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku10No.Appearance = Appearance298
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
        'lblKaniKingaku10x1
        '
        Appearance299.BorderColor = System.Drawing.Color.Black
        Appearance299.TextHAlignAsString = "Center"
        Appearance299.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku10x1.Appearance = Appearance299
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
        Appearance300.BorderColor = System.Drawing.Color.Black
        Appearance300.TextHAlignAsString = "Center"
        Appearance300.TextVAlignAsString = "Middle"
        Me.lblBango8.Appearance = Appearance300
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
        Appearance301.BorderColor = System.Drawing.Color.Black
        Appearance301.TextHAlignAsString = "Center"
        Appearance301.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku9No.Appearance = Appearance301


    End Sub
End Class
