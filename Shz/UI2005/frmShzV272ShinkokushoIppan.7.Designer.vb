Partial Class frmShzV272ShinkokushoIppan
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance388 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance389 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance390 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance391 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance392 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance393 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance394 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance395 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance396 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance397 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance398 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance399 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance400 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance401 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance402 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance403 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance404 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance405 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance406 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance407 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance408 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance409 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance410 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance411 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance412 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance413 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance414 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblIppanKingaku22x4
        '
        Me.lblIppanKingaku22x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku22x4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku22x4.IsEllipse = True
        Me.lblIppanKingaku22x4.Location = New System.Drawing.Point(190, 649)
        Me.lblIppanKingaku22x4.Name = "lblIppanKingaku22x4"
        Me.lblIppanKingaku22x4.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku22x4.TabIndex = 1313
        Me.lblIppanKingaku22x4.TabStop = False
        Me.lblIppanKingaku22x4.Text = "22"
        Me.lblIppanKingaku22x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango21
        '
        Appearance388.BorderColor = System.Drawing.Color.Black
        Appearance388.TextHAlignAsString = "Center"
        Appearance388.TextVAlignAsString = "Middle"
        Me.lblBango21.Appearance = Appearance388
        Me.lblBango21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango21.Location = New System.Drawing.Point(384, 640)
        Me.lblBango21.Name = "lblBango21"
        Me.lblBango21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango21.Size = New System.Drawing.Size(25, 31)
        Me.lblBango21.TabIndex = 1309
        Me.lblBango21.Text = "56"
        '
        'lblIppanKingaku21x2
        '
        Me.lblIppanKingaku21x2.BackColor = System.Drawing.Color.LightGray
        Me.lblIppanKingaku21x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku21x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku21x2.IsEllipse = True
        Me.lblIppanKingaku21x2.Location = New System.Drawing.Point(190, 622)
        Me.lblIppanKingaku21x2.Name = "lblIppanKingaku21x2"
        Me.lblIppanKingaku21x2.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku21x2.TabIndex = 1306
        Me.lblIppanKingaku21x2.TabStop = False
        Me.lblIppanKingaku21x2.Text = "21"
        Me.lblIppanKingaku21x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango20
        '
        Appearance389.BorderColor = System.Drawing.Color.Black
        Appearance389.TextHAlignAsString = "Center"
        Appearance389.TextVAlignAsString = "Middle"
        Me.lblBango20.Appearance = Appearance389
        Me.lblBango20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango20.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango20.Location = New System.Drawing.Point(384, 616)
        Me.lblBango20.Name = "lblBango20"
        Me.lblBango20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango20.Size = New System.Drawing.Size(25, 25)
        Me.lblBango20.TabIndex = 1303
        Me.lblBango20.Text = "55"
        '
        'lblIppanKingaku21x1
        '
        Appearance390.BorderColor = System.Drawing.Color.Black
        Appearance390.TextHAlignAsString = "Center"
        Appearance390.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku21x1.Appearance = Appearance390
        Me.lblIppanKingaku21x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku21x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku21x1.JustifyFull = True
        Me.lblIppanKingaku21x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku21x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku21x1.Location = New System.Drawing.Point(5, 616)
        Me.lblIppanKingaku21x1.Name = "lblIppanKingaku21x1"
        Me.lblIppanKingaku21x1.Size = New System.Drawing.Size(180, 25)
        Me.lblIppanKingaku21x1.TabIndex = 1301
        Me.lblIppanKingaku21x1.Text = "中間納付譲渡割額"
        '
        'lblBango19
        '
        Appearance391.BorderColor = System.Drawing.Color.Black
        Appearance391.TextHAlignAsString = "Center"
        Appearance391.TextVAlignAsString = "Middle"
        Me.lblBango19.Appearance = Appearance391
        Me.lblBango19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango19.Location = New System.Drawing.Point(384, 587)
        Me.lblBango19.Name = "lblBango19"
        Me.lblBango19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango19.Size = New System.Drawing.Size(25, 30)
        Me.lblBango19.TabIndex = 1298
        Me.lblBango19.Text = "54"
        '
        'lblIppanKingaku20No
        '
        Appearance392.BorderColor = System.Drawing.Color.Black
        Appearance392.TextHAlignAsString = "Center"
        Appearance392.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku20No.Appearance = Appearance392
        Me.lblIppanKingaku20No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku20No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku20No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku20No.Location = New System.Drawing.Point(184, 587)
        Me.lblIppanKingaku20No.Name = "lblIppanKingaku20No"
        Me.lblIppanKingaku20No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku20No.Size = New System.Drawing.Size(25, 30)
        Me.lblIppanKingaku20No.TabIndex = 1297
        Me.lblIppanKingaku20No.Text = "⑳"
        '
        'lblBango18
        '
        Appearance393.BorderColor = System.Drawing.Color.Black
        Appearance393.TextHAlignAsString = "Center"
        Appearance393.TextVAlignAsString = "Middle"
        Me.lblBango18.Appearance = Appearance393
        Me.lblBango18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango18.Location = New System.Drawing.Point(384, 558)
        Me.lblBango18.Name = "lblBango18"
        Me.lblBango18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango18.Size = New System.Drawing.Size(25, 30)
        Me.lblBango18.TabIndex = 1295
        Me.lblBango18.Text = "53"
        '
        'lblIppanKingaku19No
        '
        Appearance394.BorderColor = System.Drawing.Color.Black
        Appearance394.TextHAlignAsString = "Center"
        Appearance394.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku19No.Appearance = Appearance394
        Me.lblIppanKingaku19No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku19No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku19No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku19No.Location = New System.Drawing.Point(184, 558)
        Me.lblIppanKingaku19No.Name = "lblIppanKingaku19No"
        Me.lblIppanKingaku19No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku19No.Size = New System.Drawing.Size(25, 30)
        Me.lblIppanKingaku19No.TabIndex = 1293
        Me.lblIppanKingaku19No.Text = "⑲"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Short_Horizontal_2
        Me.JalnorexLine16.Location = New System.Drawing.Point(208, 558)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine16.TabIndex = 1296
        Me.JalnorexLine16.TabStop = False
        '
        'lblIppanKingaku20x1
        '
        Appearance395.BorderColor = System.Drawing.Color.Black
        Appearance395.TextHAlignAsString = "Center"
        Appearance395.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku20x1.Appearance = Appearance395
        Me.lblIppanKingaku20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku20x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku20x1.JustifyFull = True
        Me.lblIppanKingaku20x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku20x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku20x1.Location = New System.Drawing.Point(27, 587)
        Me.lblIppanKingaku20x1.Name = "lblIppanKingaku20x1"
        Me.lblIppanKingaku20x1.Size = New System.Drawing.Size(158, 30)
        Me.lblIppanKingaku20x1.TabIndex = 1292
        Me.lblIppanKingaku20x1.Text = "納税額"
        '
        'lblIppanKingaku19x1
        '
        Appearance396.BorderColor = System.Drawing.Color.Black
        Appearance396.TextHAlignAsString = "Center"
        Appearance396.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku19x1.Appearance = Appearance396
        Me.lblIppanKingaku19x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku19x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku19x1.JustifyFull = True
        Me.lblIppanKingaku19x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku19x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku19x1.Location = New System.Drawing.Point(27, 558)
        Me.lblIppanKingaku19x1.Name = "lblIppanKingaku19x1"
        Me.lblIppanKingaku19x1.Size = New System.Drawing.Size(158, 30)
        Me.lblIppanKingaku19x1.TabIndex = 1291
        Me.lblIppanKingaku19x1.Text = "還付額"
        '
        'lblJotoWarigaku
        '
        Appearance397.BorderColor = System.Drawing.Color.Black
        Appearance397.TextHAlignAsString = "Center"
        Appearance397.TextVAlignAsString = "Middle"
        Me.lblJotoWarigaku.Appearance = Appearance397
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
        Appearance398.BorderColor = System.Drawing.Color.Black
        Appearance398.TextHAlignAsString = "Center"
        Appearance398.TextVAlignAsString = "Middle"
        Me.lblBango17.Appearance = Appearance398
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
        Appearance399.BorderColor = System.Drawing.Color.Black
        Appearance399.TextHAlignAsString = "Center"
        Appearance399.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku18No.Appearance = Appearance399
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
        Appearance400.BorderColor = System.Drawing.Color.Black
        Appearance400.TextHAlignAsString = "Center"
        Appearance400.TextVAlignAsString = "Middle"
        Me.lblBango16.Appearance = Appearance400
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
        Appearance401.BorderColor = System.Drawing.Color.Black
        Appearance401.TextHAlignAsString = "Center"
        Appearance401.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku17No.Appearance = Appearance401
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
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Short_Horizontal_2
        Me.JalnorexLine15.Location = New System.Drawing.Point(208, 498)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine15.TabIndex = 1285
        Me.JalnorexLine15.TabStop = False
        '
        'lblIppanKingaku18x1
        '
        Appearance402.BorderColor = System.Drawing.Color.Black
        Appearance402.TextHAlignAsString = "Center"
        Appearance402.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku18x1.Appearance = Appearance402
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
        Appearance403.BorderColor = System.Drawing.Color.Black
        Appearance403.TextHAlignAsString = "Center"
        Appearance403.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku17x1.Appearance = Appearance403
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
        Appearance404.BorderColor = System.Drawing.Color.Black
        Appearance404.TextHAlignAsString = "Center"
        Appearance404.TextVAlignAsString = "Middle"
        Me.lblChihoShohizeiKazeihyojun.Appearance = Appearance404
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
        Appearance405.BorderColor = System.Drawing.Color.Black
        Appearance405.TextHAlignAsString = "Center"
        Appearance405.TextVAlignAsString = "Middle"
        Me.lblChihoShohizeiKeisan.Appearance = Appearance405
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
        Me.txtIppanKingaku16.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtIppanKingaku16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku16.Location = New System.Drawing.Point(216, 449)
        Me.txtIppanKingaku16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku16.Name = "txtIppanKingaku16"
        Me.txtIppanKingaku16.ReadOnly = True
        Me.txtIppanKingaku16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku16.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku16.TabIndex = 15
        Me.txtIppanKingaku16.Value = Nothing
        '
        'lblBango15
        '
        Appearance406.BorderColor = System.Drawing.Color.Black
        Appearance406.TextHAlignAsString = "Center"
        Appearance406.TextVAlignAsString = "Middle"
        Me.lblBango15.Appearance = Appearance406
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
        Appearance407.BorderColor = System.Drawing.Color.Black
        Appearance407.TextHAlignAsString = "Center"
        Appearance407.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku16No.Appearance = Appearance407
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
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Short_Horizontal_2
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
        Me.txtIppanKingaku15.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtIppanKingaku15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku15.Location = New System.Drawing.Point(216, 419)
        Me.txtIppanKingaku15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku15.Name = "txtIppanKingaku15"
        Me.txtIppanKingaku15.ReadOnly = True
        Me.txtIppanKingaku15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku15.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku15.TabIndex = 14
        Me.txtIppanKingaku15.Value = Nothing
        '
        'lblBango14
        '
        Appearance408.BorderColor = System.Drawing.Color.Black
        Appearance408.TextHAlignAsString = "Center"
        Appearance408.TextVAlignAsString = "Middle"
        Me.lblBango14.Appearance = Appearance408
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
        Appearance409.BorderColor = System.Drawing.Color.Black
        Appearance409.TextHAlignAsString = "Center"
        Appearance409.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku15No.Appearance = Appearance409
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
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Short_Horizontal_2
        Me.JalnorexLine13.Location = New System.Drawing.Point(208, 414)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine13.TabIndex = 1273
        Me.JalnorexLine13.TabStop = False
        '
        'lblIppanKingaku16x1
        '
        Appearance410.BorderColor = System.Drawing.Color.Black
        Appearance410.TextHAlignAsString = "Center"
        Appearance410.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku16x1.Appearance = Appearance410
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
        Appearance411.BorderColor = System.Drawing.Color.Black
        Appearance411.TextHAlignAsString = "Center"
        Appearance411.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku15x1.Appearance = Appearance411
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
        Appearance412.BorderColor = System.Drawing.Color.Black
        Appearance412.TextHAlignAsString = "Center"
        Appearance412.TextVAlignAsString = "Middle"
        Me.lblKazeiuriageWariai1.Appearance = Appearance412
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
        Appearance413.BorderColor = System.Drawing.Color.Black
        Appearance413.TextHAlignAsString = "Center"
        Appearance413.TextVAlignAsString = "Middle"
        Me.lblBango13.Appearance = Appearance413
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
        Appearance414.BorderColor = System.Drawing.Color.Black
        Appearance414.TextHAlignAsString = "Center"
        Appearance414.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku14No.Appearance = Appearance414
        Me.lblIppanKingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku14No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku14No.Location = New System.Drawing.Point(184, 390)
        Me.lblIppanKingaku14No.Name = "lblIppanKingaku14No"
        Me.lblIppanKingaku14No.RightToLeft = System.Windows.Forms.RightToLeft.No

    End Sub

End Class
