Partial Public Class frmShz8PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''必要なデザイナ サポート メソッドです。このメソッドの内容を 
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim lblBango20_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku21x1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblBango19_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku20x2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblBango18_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku19x2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku20x1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku19x1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblJotoWarigaku_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblBango17_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku18x2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblBango16_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku17x2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku18x1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku17x1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblChihoShohizeiKazeihyojun_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblChihoShohizeiKeisan_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblBango15_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku16x2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblBango14_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku15x2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku16x1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku15x1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKazeiuriageWariai1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblBango13_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku14x2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku14x1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIppanKingaku13x1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblBango12_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblBango20
        '
        lblBango20_Appearance.BorderColor = System.Drawing.Color.Black
        lblBango20_Appearance.TextHAlignAsString = "Center"
        lblBango20_Appearance.TextVAlignAsString = "Middle"
        Me.lblBango20.Appearance = lblBango20_Appearance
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
        lblIppanKingaku21x1_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku21x1_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku21x1_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku21x1.Appearance = lblIppanKingaku21x1_Appearance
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
        lblBango19_Appearance.BorderColor = System.Drawing.Color.Black
        lblBango19_Appearance.TextHAlignAsString = "Center"
        lblBango19_Appearance.TextVAlignAsString = "Middle"
        Me.lblBango19.Appearance = lblBango19_Appearance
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
        'lblIppanKingaku20x2
        '
        lblIppanKingaku20x2_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku20x2_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku20x2_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku20x2.Appearance = lblIppanKingaku20x2_Appearance
        Me.lblIppanKingaku20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku20x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku20x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku20x2.Location = New System.Drawing.Point(184, 587)
        Me.lblIppanKingaku20x2.Name = "lblIppanKingaku20x2"
        Me.lblIppanKingaku20x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku20x2.Size = New System.Drawing.Size(25, 30)
        Me.lblIppanKingaku20x2.TabIndex = 1297
        Me.lblIppanKingaku20x2.Text = "⑳"
        '
        'lblBango18
        '
        lblBango18_Appearance.BorderColor = System.Drawing.Color.Black
        lblBango18_Appearance.TextHAlignAsString = "Center"
        lblBango18_Appearance.TextVAlignAsString = "Middle"
        Me.lblBango18.Appearance = lblBango18_Appearance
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
        'lblIppanKingaku19x2
        '
        lblIppanKingaku19x2_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku19x2_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku19x2_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku19x2.Appearance = lblIppanKingaku19x2_Appearance
        Me.lblIppanKingaku19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku19x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku19x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku19x2.Location = New System.Drawing.Point(184, 558)
        Me.lblIppanKingaku19x2.Name = "lblIppanKingaku19x2"
        Me.lblIppanKingaku19x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku19x2.Size = New System.Drawing.Size(25, 30)
        Me.lblIppanKingaku19x2.TabIndex = 1293
        Me.lblIppanKingaku19x2.Text = "⑲"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine16.Location = New System.Drawing.Point(208, 558)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine16.TabIndex = 1296
        Me.JalnorexLine16.TabStop = False
        '
        'lblIppanKingaku20x1
        '
        lblIppanKingaku20x1_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku20x1_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku20x1_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku20x1.Appearance = lblIppanKingaku20x1_Appearance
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
        lblIppanKingaku19x1_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku19x1_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku19x1_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku19x1.Appearance = lblIppanKingaku19x1_Appearance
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
        lblJotoWarigaku_Appearance.BorderColor = System.Drawing.Color.Black
        lblJotoWarigaku_Appearance.TextHAlignAsString = "Center"
        lblJotoWarigaku_Appearance.TextVAlignAsString = "Middle"
        Me.lblJotoWarigaku.Appearance = lblJotoWarigaku_Appearance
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
        lblBango17_Appearance.BorderColor = System.Drawing.Color.Black
        lblBango17_Appearance.TextHAlignAsString = "Center"
        lblBango17_Appearance.TextVAlignAsString = "Middle"
        Me.lblBango17.Appearance = lblBango17_Appearance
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
        'lblIppanKingaku18x2
        '
        lblIppanKingaku18x2_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku18x2_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku18x2_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku18x2.Appearance = lblIppanKingaku18x2_Appearance
        Me.lblIppanKingaku18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku18x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku18x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku18x2.Location = New System.Drawing.Point(184, 528)
        Me.lblIppanKingaku18x2.Name = "lblIppanKingaku18x2"
        Me.lblIppanKingaku18x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku18x2.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku18x2.TabIndex = 1286
        Me.lblIppanKingaku18x2.Text = "⑱"
        '
        'lblBango16
        '
        lblBango16_Appearance.BorderColor = System.Drawing.Color.Black
        lblBango16_Appearance.TextHAlignAsString = "Center"
        lblBango16_Appearance.TextVAlignAsString = "Middle"
        Me.lblBango16.Appearance = lblBango16_Appearance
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
        'lblIppanKingaku17x2
        '
        lblIppanKingaku17x2_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku17x2_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku17x2_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku17x2.Appearance = lblIppanKingaku17x2_Appearance
        Me.lblIppanKingaku17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku17x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku17x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku17x2.Location = New System.Drawing.Point(184, 498)
        Me.lblIppanKingaku17x2.Name = "lblIppanKingaku17x2"
        Me.lblIppanKingaku17x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku17x2.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku17x2.TabIndex = 1282
        Me.lblIppanKingaku17x2.Text = "⑰"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine15.Location = New System.Drawing.Point(208, 498)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine15.TabIndex = 1285
        Me.JalnorexLine15.TabStop = False
        '
        'lblIppanKingaku18x1
        '
        lblIppanKingaku18x1_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku18x1_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku18x1_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku18x1.Appearance = lblIppanKingaku18x1_Appearance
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
        lblIppanKingaku17x1_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku17x1_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku17x1_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku17x1.Appearance = lblIppanKingaku17x1_Appearance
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
        lblChihoShohizeiKazeihyojun_Appearance.BorderColor = System.Drawing.Color.Black
        lblChihoShohizeiKazeihyojun_Appearance.TextHAlignAsString = "Center"
        lblChihoShohizeiKazeihyojun_Appearance.TextVAlignAsString = "Middle"
        Me.lblChihoShohizeiKazeihyojun.Appearance = lblChihoShohizeiKazeihyojun_Appearance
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
        lblChihoShohizeiKeisan_Appearance.BorderColor = System.Drawing.Color.Black
        lblChihoShohizeiKeisan_Appearance.TextHAlignAsString = "Center"
        lblChihoShohizeiKeisan_Appearance.TextVAlignAsString = "Middle"
        Me.lblChihoShohizeiKeisan.Appearance = lblChihoShohizeiKeisan_Appearance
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
        Me.txtIppanKingaku16.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtIppanKingaku16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku16.Location = New System.Drawing.Point(216, 449)
        Me.txtIppanKingaku16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku16.Name = "txtIppanKingaku16"
        Me.txtIppanKingaku16.ReadOnly = True
        Me.txtIppanKingaku16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.ValueFix, GrapeCity.Win.Input.KeyActions.ValueCancel})
        Me.txtIppanKingaku16.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku16.TabIndex = 15
        Me.txtIppanKingaku16.Value = Nothing
        '
        'lblBango15
        '
        lblBango15_Appearance.BorderColor = System.Drawing.Color.Black
        lblBango15_Appearance.TextHAlignAsString = "Center"
        lblBango15_Appearance.TextVAlignAsString = "Middle"
        Me.lblBango15.Appearance = lblBango15_Appearance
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
        'lblIppanKingaku16x2
        '
        lblIppanKingaku16x2_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku16x2_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku16x2_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku16x2.Appearance = lblIppanKingaku16x2_Appearance
        Me.lblIppanKingaku16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku16x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku16x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku16x2.Location = New System.Drawing.Point(184, 444)
        Me.lblIppanKingaku16x2.Name = "lblIppanKingaku16x2"
        Me.lblIppanKingaku16x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku16x2.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku16x2.TabIndex = 1274
        Me.lblIppanKingaku16x2.Text = "⑯"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SolidLine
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
        Me.txtIppanKingaku15.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtIppanKingaku15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku15.Location = New System.Drawing.Point(216, 419)
        Me.txtIppanKingaku15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku15.Name = "txtIppanKingaku15"
        Me.txtIppanKingaku15.ReadOnly = True
        Me.txtIppanKingaku15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.ValueFix, GrapeCity.Win.Input.KeyActions.ValueCancel})
        Me.txtIppanKingaku15.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku15.TabIndex = 14
        Me.txtIppanKingaku15.Value = Nothing
        '
        'lblBango14
        '
        lblBango14_Appearance.BorderColor = System.Drawing.Color.Black
        lblBango14_Appearance.TextHAlignAsString = "Center"
        lblBango14_Appearance.TextVAlignAsString = "Middle"
        Me.lblBango14.Appearance = lblBango14_Appearance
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
        'lblIppanKingaku15x2
        '
        lblIppanKingaku15x2_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku15x2_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku15x2_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku15x2.Appearance = lblIppanKingaku15x2_Appearance
        Me.lblIppanKingaku15x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku15x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku15x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku15x2.Location = New System.Drawing.Point(184, 414)
        Me.lblIppanKingaku15x2.Name = "lblIppanKingaku15x2"
        Me.lblIppanKingaku15x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku15x2.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku15x2.TabIndex = 1270
        Me.lblIppanKingaku15x2.Text = "⑮"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine13.Location = New System.Drawing.Point(208, 414)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine13.TabIndex = 1273
        Me.JalnorexLine13.TabStop = False
        '
        'lblIppanKingaku16x1
        '
        lblIppanKingaku16x1_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku16x1_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku16x1_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku16x1.Appearance = lblIppanKingaku16x1_Appearance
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
        lblIppanKingaku15x1_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku15x1_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku15x1_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku15x1.Appearance = lblIppanKingaku15x1_Appearance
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
        lblKazeiuriageWariai1_Appearance.BorderColor = System.Drawing.Color.Black
        lblKazeiuriageWariai1_Appearance.TextHAlignAsString = "Center"
        lblKazeiuriageWariai1_Appearance.TextVAlignAsString = "Middle"
        Me.lblKazeiuriageWariai1.Appearance = lblKazeiuriageWariai1_Appearance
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
        lblBango13_Appearance.BorderColor = System.Drawing.Color.Black
        lblBango13_Appearance.TextHAlignAsString = "Center"
        lblBango13_Appearance.TextVAlignAsString = "Middle"
        Me.lblBango13.Appearance = lblBango13_Appearance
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
        'lblIppanKingaku14x2
        '
        lblIppanKingaku14x2_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku14x2_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku14x2_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku14x2.Appearance = lblIppanKingaku14x2_Appearance
        Me.lblIppanKingaku14x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku14x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku14x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku14x2.Location = New System.Drawing.Point(184, 390)
        Me.lblIppanKingaku14x2.Name = "lblIppanKingaku14x2"
        Me.lblIppanKingaku14x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku14x2.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku14x2.TabIndex = 1263
        Me.lblIppanKingaku14x2.Text = "⑭"
        '
        'lblIppanKingaku14x1
        '
        lblIppanKingaku14x1_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku14x1_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku14x1_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku14x1.Appearance = lblIppanKingaku14x1_Appearance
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
        lblIppanKingaku13x1_Appearance.BorderColor = System.Drawing.Color.Black
        lblIppanKingaku13x1_Appearance.TextHAlignAsString = "Center"
        lblIppanKingaku13x1_Appearance.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku13x1.Appearance = lblIppanKingaku13x1_Appearance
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
        lblBango12_Appearance.BorderColor = System.Drawing.Color.Black
        lblBango12_Appearance.TextHAlignAsString = "Center"
        lblBango12_Appearance.TextVAlignAsString = "Middle"
        Me.lblBango12.Appearance = lblBango12_Appearance
    End Sub

End Class
