Partial Public Class frmShzVR051ShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblIppanKingaku4No
        '
        Appearance124.BorderColor = System.Drawing.Color.Black
        Appearance124.TextHAlignAsString = "Center"
        Appearance124.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku4No.Appearance = Appearance124
        Me.lblIppanKingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku4No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku4No.Location = New System.Drawing.Point(184, 114)
        Me.lblIppanKingaku4No.Name = "lblIppanKingaku4No"
        Me.lblIppanKingaku4No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku4No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku4No.TabIndex = 906
        Me.lblIppanKingaku4No.Text = "④"
        '
        'lblIppanKingaku4x1
        '
        Appearance125.BorderColor = System.Drawing.Color.Black
        Appearance125.TextHAlignAsString = "Center"
        Appearance125.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku4x1.Appearance = Appearance125
        Me.lblIppanKingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku4x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku4x1.JustifyFull = True
        Me.lblIppanKingaku4x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku4x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku4x1.Location = New System.Drawing.Point(27, 114)
        Me.lblIppanKingaku4x1.Name = "lblIppanKingaku4x1"
        Me.lblIppanKingaku4x1.Size = New System.Drawing.Size(158, 25)
        Me.lblIppanKingaku4x1.TabIndex = 905
        Me.lblIppanKingaku4x1.Text = "控除対象仕入税額"
        '
        'lblIppanKingaku3No
        '
        Appearance126.BorderColor = System.Drawing.Color.Black
        Appearance126.TextHAlignAsString = "Center"
        Appearance126.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku3No.Appearance = Appearance126
        Me.lblIppanKingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku3No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku3No.Location = New System.Drawing.Point(184, 90)
        Me.lblIppanKingaku3No.Name = "lblIppanKingaku3No"
        Me.lblIppanKingaku3No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku3No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku3No.TabIndex = 900
        Me.lblIppanKingaku3No.Text = "③"
        '
        'lblIppanKingaku3x1
        '
        Appearance127.BorderColor = System.Drawing.Color.Black
        Appearance127.TextHAlignAsString = "Center"
        Appearance127.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku3x1.Appearance = Appearance127
        Me.lblIppanKingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku3x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku3x1.JustifyFull = True
        Me.lblIppanKingaku3x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku3x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku3x1.Location = New System.Drawing.Point(5, 90)
        Me.lblIppanKingaku3x1.Name = "lblIppanKingaku3x1"
        Me.lblIppanKingaku3x1.Size = New System.Drawing.Size(180, 25)
        Me.lblIppanKingaku3x1.TabIndex = 899
        Me.lblIppanKingaku3x1.Text = "控除過大調整税額"
        '
        'lblIppanKingaku2No
        '
        Appearance128.BorderColor = System.Drawing.Color.Black
        Appearance128.TextHAlignAsString = "Center"
        Appearance128.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku2No.Appearance = Appearance128
        Me.lblIppanKingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku2No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku2No.Location = New System.Drawing.Point(184, 66)
        Me.lblIppanKingaku2No.Name = "lblIppanKingaku2No"
        Me.lblIppanKingaku2No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku2No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku2No.TabIndex = 895
        Me.lblIppanKingaku2No.Text = "②"
        '
        'lblIppanKingaku2x1
        '
        Appearance129.BorderColor = System.Drawing.Color.Black
        Appearance129.TextHAlignAsString = "Center"
        Appearance129.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku2x1.Appearance = Appearance129
        Me.lblIppanKingaku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku2x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku2x1.JustifyFull = True
        Me.lblIppanKingaku2x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku2x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku2x1.Location = New System.Drawing.Point(5, 66)
        Me.lblIppanKingaku2x1.Name = "lblIppanKingaku2x1"
        Me.lblIppanKingaku2x1.Size = New System.Drawing.Size(180, 25)
        Me.lblIppanKingaku2x1.TabIndex = 894
        Me.lblIppanKingaku2x1.Text = "消費税額"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TOP_LINE
        Me.JalnorexLine6.Location = New System.Drawing.Point(209, 42)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(200, 1)
        Me.JalnorexLine6.TabIndex = 892
        Me.JalnorexLine6.TabStop = False
        '
        'lblIppanKingaku1No
        '
        Appearance130.BorderColor = System.Drawing.Color.Black
        Appearance130.TextHAlignAsString = "Center"
        Appearance130.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku1No.Appearance = Appearance130
        Me.lblIppanKingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku1No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku1No.Location = New System.Drawing.Point(184, 27)
        Me.lblIppanKingaku1No.Name = "lblIppanKingaku1No"
        Me.lblIppanKingaku1No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku1No.Size = New System.Drawing.Size(25, 40)
        Me.lblIppanKingaku1No.TabIndex = 890
        Me.lblIppanKingaku1No.Text = "①"
        '
        'lblIppanKingaku1x1
        '
        Appearance131.BorderColor = System.Drawing.Color.Black
        Appearance131.TextHAlignAsString = "Center"
        Appearance131.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku1x1.Appearance = Appearance131
        Me.lblIppanKingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku1x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku1x1.JustifyFull = True
        Me.lblIppanKingaku1x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku1x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku1x1.Location = New System.Drawing.Point(5, 27)
        Me.lblIppanKingaku1x1.Name = "lblIppanKingaku1x1"
        Me.lblIppanKingaku1x1.Size = New System.Drawing.Size(180, 40)
        Me.lblIppanKingaku1x1.TabIndex = 866
        Me.lblIppanKingaku1x1.Text = "課税標準額"
        '
        'lblShohizeiKeisan
        '
        Appearance132.BorderColor = System.Drawing.Color.Black
        Appearance132.TextHAlignAsString = "Center"
        Appearance132.TextVAlignAsString = "Middle"
        Me.lblShohizeiKeisan.Appearance = Appearance132
        Me.lblShohizeiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShohizeiKeisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeiKeisan.JustifyFull = True
        Me.lblShohizeiKeisan.JustifyPaddingLeft = 20
        Me.lblShohizeiKeisan.JustifyPaddingRight = 20
        Me.lblShohizeiKeisan.Location = New System.Drawing.Point(5, 3)
        Me.lblShohizeiKeisan.Name = "lblShohizeiKeisan"
        Me.lblShohizeiKeisan.Size = New System.Drawing.Size(404, 25)
        Me.lblShohizeiKeisan.TabIndex = 865
        Me.lblShohizeiKeisan.Text = "この申告書による消費税の税額の計算"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.JalnorexLine4.Location = New System.Drawing.Point(208, 66)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLine4.TabIndex = 1231
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.JalnorexLine11.Location = New System.Drawing.Point(208, 222)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(201, 31)
        Me.JalnorexLine11.TabIndex = 1237
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.JalnorexLine10.Location = New System.Drawing.Point(208, 192)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(201, 31)
        Me.JalnorexLine10.TabIndex = 1236
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.JalnorexLine9.Location = New System.Drawing.Point(208, 168)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLine9.TabIndex = 1235
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.JalnorexLine8.Location = New System.Drawing.Point(208, 138)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(201, 31)
        Me.JalnorexLine8.TabIndex = 1234
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.JalnorexLine7.Location = New System.Drawing.Point(208, 114)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLine7.TabIndex = 1233
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.JalnorexLine5.Location = New System.Drawing.Point(208, 90)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLine5.TabIndex = 1232
        Me.JalnorexLine5.TabStop = False
        '
        'txtIppanKingaku21No
        '
        Me.txtIppanKingaku21No.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtIppanKingaku21No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku21No.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.txtIppanKingaku21No.Location = New System.Drawing.Point(184, 616)
        Me.txtIppanKingaku21No.Name = "txtIppanKingaku21No"
        Me.txtIppanKingaku21No.Size = New System.Drawing.Size(25, 25)
        Me.txtIppanKingaku21No.TabIndex = 1314
        Me.txtIppanKingaku21No.TabStop = False
        '
        'txtIppanKingaku22No
        '
        Me.txtIppanKingaku22No.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtIppanKingaku22No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku22No.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.txtIppanKingaku22No.Location = New System.Drawing.Point(184, 640)
        Me.txtIppanKingaku22No.Name = "txtIppanKingaku22No"
        Me.txtIppanKingaku22No.Size = New System.Drawing.Size(25, 31)
        Me.txtIppanKingaku22No.TabIndex = 1315
        Me.txtIppanKingaku22No.TabStop = False
        '
        'txtIppanKingaku24No
        '
        Me.txtIppanKingaku24No.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtIppanKingaku24No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku24No.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.txtIppanKingaku24No.Location = New System.Drawing.Point(184, 700)
        Me.txtIppanKingaku24No.Name = "txtIppanKingaku24No"
        Me.txtIppanKingaku24No.Size = New System.Drawing.Size(25, 31)
        Me.txtIppanKingaku24No.TabIndex = 1336
        Me.txtIppanKingaku24No.TabStop = False
        '
        'txtIppanKingaku25No
        '
        Me.txtIppanKingaku25No.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtIppanKingaku25No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku25No.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.txtIppanKingaku25No.Location = New System.Drawing.Point(184, 730)
        Me.txtIppanKingaku25No.Name = "txtIppanKingaku25No"
        Me.txtIppanKingaku25No.Size = New System.Drawing.Size(25, 31)
        Me.txtIppanKingaku25No.TabIndex = 1337
        Me.txtIppanKingaku25No.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.JalnorexLine33.Location = New System.Drawing.Point(208, 42)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLine33.TabIndex = 1340
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.JalnorexLine34.Location = New System.Drawing.Point(208, 252)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(201, 31)
        Me.JalnorexLine34.TabIndex = 1341
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.JalnorexLine35.Location = New System.Drawing.Point(208, 282)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLine35.TabIndex = 1342
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(408, 762)
        Me.JalnorexLine22.TabIndex = 1338
        Me.JalnorexLine22.TabStop = False
        '
        'pnlRight
        '
        Me.pnlRight.Controls.Add(Me.JalnorexLine99)
        Me.pnlRight.Controls.Add(Me.JalnorexLine95)
        Me.pnlRight.Controls.Add(Me.JalnorexLine93)
        Me.pnlRight.Controls.Add(Me.JalnorexLine92)
        Me.pnlRight.Controls.Add(Me.JalnorexLine91)
        Me.pnlRight.Controls.Add(Me.JalnorexLine90)
        Me.pnlRight.Controls.Add(Me.JalnorexLine89)
        Me.pnlRight.Controls.Add(Me.JalnorexLine88)
        Me.pnlRight.Controls.Add(Me.JalnorexLine87)
        Me.pnlRight.Controls.Add(Me.JalnorexLine46)
        Me.pnlRight.Controls.Add(Me.JalnorexLine83)
        Me.pnlRight.Controls.Add(Me.JalnorexLine82)
        Me.pnlRight.Controls.Add(Me.JalnorexLine79)
        Me.pnlRight.Controls.Add(Me.JalnorexLine61)
        Me.pnlRight.Controls.Add(Me.lblNiwaritokureiKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine30)
        Me.pnlRight.Controls.Add(Me.txtYubinkyokuName)
        Me.pnlRight.Controls.Add(Me.lblBangoSpace)
        Me.pnlRight.Controls.Add(Me.lblYubinkyokuName2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine65)
        Me.pnlRight.Controls.Add(Me.lblKozaDoiKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine58)
        Me.pnlRight.Controls.Add(Me.chkKozaDoiKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine56)
        Me.pnlRight.Controls.Add(Me.JalnorexLine45)
        Me.pnlRight.Controls.Add(Me.JalnorexLine27)
        Me.pnlRight.Controls.Add(Me.pnlKojoZeigaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine29)
        Me.pnlRight.Controls.Add(Me.JalnorexLine28)
        Me.pnlRight.Controls.Add(Me.pnlTokurei)
        Me.pnlRight.Controls.Add(Me.pnlkGenkinShugi)
        Me.pnlRight.Controls.Add(Me.pnlKojiShinkoKijun)
        Me.pnlRight.Controls.Add(Me.pnlNobebaraiKijun)
        Me.pnlRight.Controls.Add(Me.lblKijunkikanKazeiuriage1)
        Me.pnlRight.Controls.Add(Me.txtKijunkikanKazeiuriage)
        Me.pnlRight.Controls.Add(Me.pnlKappuKijun)
        Me.pnlRight.Controls.Add(Me.lblKijunkikanKazeiuriage2)
        Me.pnlRight.Controls.Add(Me.lbl5Over95Under2)
        Me.pnlRight.Controls.Add(Me.lbl5Over95Under1)
        Me.pnlRight.Controls.Add(Me.lblTokurei2)
        Me.pnlRight.Controls.Add(Me.lblTokurei1)
        Me.pnlRight.Controls.Add(Me.cboBankName)
        Me.pnlRight.Controls.Add(Me.lblIgai)
        Me.pnlRight.Controls.Add(Me.lbl5Over95Under3)
        Me.pnlRight.Controls.Add(Me.lblKeisan9)
        Me.pnlRight.Controls.Add(Me.lblKeisan8)
        Me.pnlRight.Controls.Add(Me.lblKeisan7)
        Me.pnlRight.Controls.Add(Me.lblKeisan6)
        Me.pnlRight.Controls.Add(Me.lblKeisan5)
        Me.pnlRight.Controls.Add(Me.lblKeisan4)
        Me.pnlRight.Controls.Add(Me.lblKeisan3)
        Me.pnlRight.Controls.Add(Me.lblKeisan2)
        Me.pnlRight.Controls.Add(Me.lblKeisan1)
        Me.pnlRight.Controls.Add(Me.lblKeisan)
        Me.pnlRight.Controls.Add(Me.cboYokinName)
        Me.pnlRight.Controls.Add(Me.lblKampuKinyu2)
        Me.pnlRight.Controls.Add(Me.lblKampuKinyu1)
        Me.pnlRight.Controls.Add(Me.lblKampuKinyu3)
        Me.pnlRight.Controls.Add(Me.lblYokinNo)
        Me.pnlRight.Controls.Add(Me.lblYubinkyokuName1)
        Me.pnlRight.Controls.Add(Me.txtYokinNo1)
        Me.pnlRight.Controls.Add(Me.txtYokinNo2)
        Me.pnlRight.Controls.Add(Me.lblHaifun)
        Me.pnlRight.Controls.Add(Me.txtKozaBango)
        Me.pnlRight.Controls.Add(Me.JalnorexLine72)
        Me.pnlRight.Controls.Add(Me.lblKozaBango)
        Me.pnlRight.Controls.Add(Me.lblYokinName)
        Me.pnlRight.Controls.Add(Me.cboShitenKbn)
        Me.pnlRight.Controls.Add(Me.txtShitenName)
        Me.pnlRight.Controls.Add(Me.cboBankKbn)
        Me.pnlRight.Controls.Add(Me.lblSankoJiko)
        Me.pnlRight.Controls.Add(Me.lblGenkinShugi2)
        Me.pnlRight.Controls.Add(Me.lblKojiShinkoKijun2)
        Me.pnlRight.Controls.Add(Me.lblNobebaraiKijun2)
        Me.pnlRight.Controls.Add(Me.lblFukijiko)
        Me.pnlRight.Controls.Add(Me.lblTokurei3)
        Me.pnlRight.Controls.Add(Me.lblGenkinShugi1)
        Me.pnlRight.Controls.Add(Me.lblKojiShinkoKijun1)
        Me.pnlRight.Controls.Add(Me.lblNobebaraiKijun1)
        Me.pnlRight.Controls.Add(Me.lblKappuKijun1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine25)
        Me.pnlRight.Controls.Add(Me.lblKappuKijun2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine32)
        Me.pnlRight.Location = New System.Drawing.Point(432, 527)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(384, 680)
        Me.pnlRight.TabIndex = 8
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine99.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LEFT_LINE
        Me.JalnorexLine99.Location = New System.Drawing.Point(376, 2)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(1, 671)
        Me.JalnorexLine99.TabIndex = 1842
        Me.JalnorexLine99.TabStop = False
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LEFT_LINE
        Me.JalnorexLine95.Location = New System.Drawing.Point(216, 233)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(1, 30)
        Me.JalnorexLine95.TabIndex = 1841
        Me.JalnorexLine95.TabStop = False
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine93.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TOP_LINE
        Me.JalnorexLine93.Location = New System.Drawing.Point(349, 264)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(29, 1)
        Me.JalnorexLine93.TabIndex = 1840
        Me.JalnorexLine93.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine92.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TOP_LINE
        Me.JalnorexLine92.Location = New System.Drawing.Point(348, 296)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(29, 1)
        Me.JalnorexLine92.TabIndex = 1839
        Me.JalnorexLine92.TabStop = False
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine91.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TOP_LINE
        Me.JalnorexLine91.Location = New System.Drawing.Point(349, 148)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(29, 1)
        Me.JalnorexLine91.TabIndex = 1838
        Me.JalnorexLine91.TabStop = False
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine90.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TOP_LINE
        Me.JalnorexLine90.Location = New System.Drawing.Point(349, 119)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(29, 1)
        Me.JalnorexLine90.TabIndex = 1837
        Me.JalnorexLine90.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine89.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TOP_LINE
        Me.JalnorexLine89.Location = New System.Drawing.Point(349, 90)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(29, 1)
        Me.JalnorexLine89.TabIndex = 1836
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine88.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TOP_LINE
        Me.JalnorexLine88.Location = New System.Drawing.Point(349, 61)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(29, 1)
        Me.JalnorexLine88.TabIndex = 1835
        Me.JalnorexLine88.TabStop = False
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine87.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TOP_LINE
        Me.JalnorexLine87.Location = New System.Drawing.Point(349, 32)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(29, 1)
        Me.JalnorexLine87.TabIndex = 1834
        Me.JalnorexLine87.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TOP_LINE
        Me.JalnorexLine46.Location = New System.Drawing.Point(216, 206)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(134, 1)
        Me.JalnorexLine46.TabIndex = 1382
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TOP_LINE
        Me.JalnorexLine83.LineWidth = 2
        Me.JalnorexLine83.Location = New System.Drawing.Point(27, 263)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(322, 2)
        Me.JalnorexLine83.TabIndex = 1833
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TOP_LINE
        Me.JalnorexLine82.LineWidth = 2
        Me.JalnorexLine82.Location = New System.Drawing.Point(27, 235)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(322, 2)
        Me.JalnorexLine82.TabIndex = 1832
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LEFT_LINE
        Me.JalnorexLine79.LineWidth = 2
        Me.JalnorexLine79.Location = New System.Drawing.Point(27, 235)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(2, 30)
        Me.JalnorexLine79.TabIndex = 1830
        Me.JalnorexLine79.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RIGHT_BOTTOM_DOUBLE
        Me.JalnorexLine61.Location = New System.Drawing.Point(2, 296)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(348, 185)
        Me.JalnorexLine61.TabIndex = 1449
        Me.JalnorexLine61.TabStop = False
        '
        'lblNiwaritokureiKbn
        '
        Appearance133.BorderColor = System.Drawing.Color.Black
        Appearance133.TextVAlignAsString = "Middle"
        Me.lblNiwaritokureiKbn.Appearance = Appearance133
        Me.lblNiwaritokureiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNiwaritokureiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNiwaritokureiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNiwaritokureiKbn.JustifyFull = True
        Me.lblNiwaritokureiKbn.Location = New System.Drawing.Point(28, 235)
        Me.lblNiwaritokureiKbn.Name = "lblNiwaritokureiKbn"
        Me.lblNiwaritokureiKbn.Size = New System.Drawing.Size(191, 30)
        Me.lblNiwaritokureiKbn.TabIndex = 1496
        Me.lblNiwaritokureiKbn.Text = "税額控除に係る経過措置の適用"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TOP_LINE
        Me.JalnorexLine30.Location = New System.Drawing.Point(216, 235)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(133, 1)
        Me.JalnorexLine30.TabIndex = 1495
        Me.JalnorexLine30.TabStop = False
        '
        'txtYubinkyokuName
        '
        Me.txtYubinkyokuName.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYubinkyokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYubinkyokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYubinkyokuName.Location = New System.Drawing.Point(145, 562)
        Me.txtYubinkyokuName.MaxLength = 24
        Me.txtYubinkyokuName.Name = "txtYubinkyokuName"
        Me.txtYubinkyokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYubinkyokuName.Size = New System.Drawing.Size(200, 21)
        Me.txtYubinkyokuName.TabIndex = 21
        Me.txtYubinkyokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblBangoSpace
        '
        Appearance134.BorderColor = System.Drawing.Color.Black
        Appearance134.TextHAlignAsString = "Center"
        Appearance134.TextVAlignAsString = "Middle"
        Me.lblBangoSpace.Appearance = Appearance134
        Me.lblBangoSpace.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBangoSpace.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBangoSpace.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBangoSpace.Location = New System.Drawing.Point(349, 3)
        Me.lblBangoSpace.Name = "lblBangoSpace"
        Me.lblBangoSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBangoSpace.Size = New System.Drawing.Size(29, 668)
        Me.lblBangoSpace.TabIndex = 1248
        '
        'lblYubinkyokuName2
        '
        Appearance135.BorderColor = System.Drawing.Color.Black
        Appearance135.TextVAlignAsString = "Middle"
        Me.lblYubinkyokuName2.Appearance = Appearance135
    End Sub

End Class
