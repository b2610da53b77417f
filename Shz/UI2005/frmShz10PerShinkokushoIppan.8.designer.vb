Partial Public Class frmShz10PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim Appearance302 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance303 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance304 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance305 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance306 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance307 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance308 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance309 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance310 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance311 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance312 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance313 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance314 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        lblIppanKingaku4x1.JustifyFull = True
        lblIppanKingaku4x1.JustifyPaddingLeft = 5
        lblIppanKingaku4x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku4x1.Location = New System.Drawing.Point(27, 114)
        Me.lblIppanKingaku4x1.Name = "lblIppanKingaku4x1"
        Me.lblIppanKingaku4x1.Size = New System.Drawing.Size(158, 25)
        Me.lblIppanKingaku4x1.TabIndex = 905
        Me.lblIppanKingaku4x1.Text = "控除対象仕入税額"
        Appearance302.BorderColor = System.Drawing.Color.Black
        Appearance302.TextHAlignAsString = "Center"
        Appearance302.TextVAlignAsString = "Middle"
        Me.lblBango3.Appearance = Appearance302
        Me.lblBango3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango3.Location = New System.Drawing.Point(384, 90)
        Me.lblBango3.Name = "lblBango3"
        Me.lblBango3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango3.Size = New System.Drawing.Size(25, 25)
        Me.lblBango3.TabIndex = 903
        Me.lblBango3.Text = "07"
        Appearance303.BorderColor = System.Drawing.Color.Black
        Appearance303.TextHAlignAsString = "Center"
        Appearance303.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku3No.Appearance = Appearance303
        Me.lblIppanKingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku3No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku3No.Location = New System.Drawing.Point(184, 90)
        Me.lblIppanKingaku3No.Name = "lblIppanKingaku3No"
        Me.lblIppanKingaku3No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku3No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku3No.TabIndex = 900
        Me.lblIppanKingaku3No.Text = "③"
        Appearance304.BorderColor = System.Drawing.Color.Black
        Appearance304.TextHAlignAsString = "Center"
        Appearance304.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku3x1.Appearance = Appearance304
        Me.lblIppanKingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku3x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblIppanKingaku3x1.JustifyFull = True
        lblIppanKingaku3x1.JustifyPaddingLeft = 10
        lblIppanKingaku3x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku3x1.Location = New System.Drawing.Point(5, 90)
        Me.lblIppanKingaku3x1.Name = "lblIppanKingaku3x1"
        Me.lblIppanKingaku3x1.Size = New System.Drawing.Size(180, 25)
        Me.lblIppanKingaku3x1.TabIndex = 899
        Me.lblIppanKingaku3x1.Text = "控除過大調整税額"
        Appearance305.BorderColor = System.Drawing.Color.Black
        Appearance305.TextHAlignAsString = "Center"
        Appearance305.TextVAlignAsString = "Middle"
        Me.lblBango2.Appearance = Appearance305
        Me.lblBango2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango2.Location = New System.Drawing.Point(384, 66)
        Me.lblBango2.Name = "lblBango2"
        Me.lblBango2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango2.Size = New System.Drawing.Size(25, 25)
        Me.lblBango2.TabIndex = 898
        Me.lblBango2.Text = "06"
        Appearance306.BorderColor = System.Drawing.Color.Black
        Appearance306.TextHAlignAsString = "Center"
        Appearance306.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku2No.Appearance = Appearance306
        Me.lblIppanKingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku2No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku2No.Location = New System.Drawing.Point(184, 66)
        Me.lblIppanKingaku2No.Name = "lblIppanKingaku2No"
        Me.lblIppanKingaku2No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku2No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku2No.TabIndex = 895
        Me.lblIppanKingaku2No.Text = "②"
        Appearance307.BorderColor = System.Drawing.Color.Black
        Appearance307.TextHAlignAsString = "Center"
        Appearance307.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku2x1.Appearance = Appearance307
        Me.lblIppanKingaku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku2x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblIppanKingaku2x1.JustifyFull = True
        lblIppanKingaku2x1.JustifyPaddingLeft = 10
        lblIppanKingaku2x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku2x1.Location = New System.Drawing.Point(5, 66)
        Me.lblIppanKingaku2x1.Name = "lblIppanKingaku2x1"
        Me.lblIppanKingaku2x1.Size = New System.Drawing.Size(180, 25)
        Me.lblIppanKingaku2x1.TabIndex = 894
        Me.lblIppanKingaku2x1.Text = "消費税額"
        Appearance308.BorderColor = System.Drawing.Color.Black
        Appearance308.TextHAlignAsString = "Center"
        Appearance308.TextVAlignAsString = "Middle"
        Me.lblBango1.Appearance = Appearance308
        Me.lblBango1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango1.Location = New System.Drawing.Point(384, 42)
        Me.lblBango1.Name = "lblBango1"
        Me.lblBango1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango1.Size = New System.Drawing.Size(25, 25)
        Me.lblBango1.TabIndex = 893
        Me.lblBango1.Text = "03"
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Line_BL_BR
        Me.JalnorexLine6.Location = New System.Drawing.Point(209, 42)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(200, 1)
        Me.JalnorexLine6.TabIndex = 892
        Me.JalnorexLine6.TabStop = False
        Appearance309.BorderColor = System.Drawing.Color.Black
        Appearance309.TextHAlignAsString = "Center"
        Appearance309.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku1No.Appearance = Appearance309
        Me.lblIppanKingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku1No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku1No.Location = New System.Drawing.Point(184, 27)
        Me.lblIppanKingaku1No.Name = "lblIppanKingaku1No"
        Me.lblIppanKingaku1No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku1No.Size = New System.Drawing.Size(25, 40)
        Me.lblIppanKingaku1No.TabIndex = 890
        Me.lblIppanKingaku1No.Text = "①"
        Appearance310.BorderColor = System.Drawing.Color.Black
        Appearance310.TextHAlignAsString = "Center"
        Appearance310.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku1x1.Appearance = Appearance310
        Me.lblIppanKingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku1x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblIppanKingaku1x1.JustifyFull = True
        lblIppanKingaku1x1.JustifyPaddingLeft = 10
        lblIppanKingaku1x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku1x1.Location = New System.Drawing.Point(5, 27)
        Me.lblIppanKingaku1x1.Name = "lblIppanKingaku1x1"
        Me.lblIppanKingaku1x1.Size = New System.Drawing.Size(180, 40)
        Me.lblIppanKingaku1x1.TabIndex = 866
        Me.lblIppanKingaku1x1.Text = "課税標準額"
        Appearance311.BorderColor = System.Drawing.Color.Black
        Appearance311.TextHAlignAsString = "Center"
        Appearance311.TextVAlignAsString = "Middle"
        Me.lblShohizeiKeisan.Appearance = Appearance311
        Me.lblShohizeiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShohizeiKeisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblShohizeiKeisan.JustifyFull = True
        lblShohizeiKeisan.JustifyPaddingLeft = 20
        lblShohizeiKeisan.JustifyPaddingRight = 20
        Me.lblShohizeiKeisan.Location = New System.Drawing.Point(5, 3)
        Me.lblShohizeiKeisan.Name = "lblShohizeiKeisan"
        Me.lblShohizeiKeisan.Size = New System.Drawing.Size(404, 25)
        Me.lblShohizeiKeisan.TabIndex = 865
        Me.lblShohizeiKeisan.Text = "この申告書による消費税の税額の計算"
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.JalnorexLine4.Location = New System.Drawing.Point(208, 66)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine4.TabIndex = 1231
        Me.JalnorexLine4.TabStop = False
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.JalnorexLine11.Location = New System.Drawing.Point(208, 222)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine11.TabIndex = 1237
        Me.JalnorexLine11.TabStop = False
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.JalnorexLine10.Location = New System.Drawing.Point(208, 192)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine10.TabIndex = 1236
        Me.JalnorexLine10.TabStop = False
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.JalnorexLine9.Location = New System.Drawing.Point(208, 168)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine9.TabIndex = 1235
        Me.JalnorexLine9.TabStop = False
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.JalnorexLine8.Location = New System.Drawing.Point(208, 138)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine8.TabIndex = 1234
        Me.JalnorexLine8.TabStop = False
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.JalnorexLine7.Location = New System.Drawing.Point(208, 114)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine7.TabIndex = 1233
        Me.JalnorexLine7.TabStop = False
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.JalnorexLine5.Location = New System.Drawing.Point(208, 90)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine5.TabIndex = 1232
        Me.JalnorexLine5.TabStop = False
        Me.txtIppanKingaku21No.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtIppanKingaku21No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku21No.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.txtIppanKingaku21No.Location = New System.Drawing.Point(184, 616)
        Me.txtIppanKingaku21No.Name = "txtIppanKingaku21No"
        Me.txtIppanKingaku21No.Size = New System.Drawing.Size(25, 25)
        Me.txtIppanKingaku21No.TabIndex = 1314
        Me.txtIppanKingaku21No.TabStop = False
        Me.txtIppanKingaku22No.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtIppanKingaku22No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku22No.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.txtIppanKingaku22No.Location = New System.Drawing.Point(184, 640)
        Me.txtIppanKingaku22No.Name = "txtIppanKingaku22No"
        Me.txtIppanKingaku22No.Size = New System.Drawing.Size(25, 31)
        Me.txtIppanKingaku22No.TabIndex = 1315
        Me.txtIppanKingaku22No.TabStop = False
        Me.txtIppanKingaku24No.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtIppanKingaku24No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku24No.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.txtIppanKingaku24No.Location = New System.Drawing.Point(184, 700)
        Me.txtIppanKingaku24No.Name = "txtIppanKingaku24No"
        Me.txtIppanKingaku24No.Size = New System.Drawing.Size(25, 31)
        Me.txtIppanKingaku24No.TabIndex = 1336
        Me.txtIppanKingaku24No.TabStop = False
        Me.txtIppanKingaku25No.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtIppanKingaku25No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku25No.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.txtIppanKingaku25No.Location = New System.Drawing.Point(184, 730)
        Me.txtIppanKingaku25No.Name = "txtIppanKingaku25No"
        Me.txtIppanKingaku25No.Size = New System.Drawing.Size(25, 31)
        Me.txtIppanKingaku25No.TabIndex = 1337
        Me.txtIppanKingaku25No.TabStop = False
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.JalnorexLine33.Location = New System.Drawing.Point(208, 42)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine33.TabIndex = 1340
        Me.JalnorexLine33.TabStop = False
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.JalnorexLine34.Location = New System.Drawing.Point(208, 252)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine34.TabIndex = 1341
        Me.JalnorexLine34.TabStop = False
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.JalnorexLine35.Location = New System.Drawing.Point(208, 282)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine35.TabIndex = 1342
        Me.JalnorexLine35.TabStop = False
        Me.JalnorexLine22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(408, 762)
        Me.JalnorexLine22.TabIndex = 1338
        Me.JalnorexLine22.TabStop = False
        Me.pnlRight.Controls.Add(Me.lblBangoSpace)
        Me.pnlRight.Controls.Add(Me.AccountChangeLabel)
        Me.pnlRight.Controls.Add(Me.JalnorexLine58)
        Me.pnlRight.Controls.Add(Me.AccountChangeCheck)
        Me.pnlRight.Controls.Add(Me.JalnorexLine56)
        Me.pnlRight.Controls.Add(Me.JalnorexLine46)
        Me.pnlRight.Controls.Add(Me.JalnorexLine45)
        Me.pnlRight.Controls.Add(Me.JalnorexLine27)
        Me.pnlRight.Controls.Add(Me.DeductionTaxPanel)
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
        Me.pnlRight.Controls.Add(Me.Over95Under2Label)
        Me.pnlRight.Controls.Add(Me.Over95Under1Label)
        Me.pnlRight.Controls.Add(Me.lblTokurei2)
        Me.pnlRight.Controls.Add(Me.lblTokurei1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine61)
        Me.pnlRight.Controls.Add(Me.cboBankName)
        Me.pnlRight.Controls.Add(Me.lblIgai)
        Me.pnlRight.Controls.Add(Me.Over95Under3Label)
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
        Me.pnlRight.Controls.Add(Me.lblBango31)
        Me.pnlRight.Controls.Add(Me.txtYubinkyokuName)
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
        Me.pnlRight.Controls.Add(Me.lblBango30)
        Me.pnlRight.Controls.Add(Me.lblTokurei3)
        Me.pnlRight.Controls.Add(Me.lblBango29)
        Me.pnlRight.Controls.Add(Me.lblGenkinShugi1)
        Me.pnlRight.Controls.Add(Me.lblBango28)
        Me.pnlRight.Controls.Add(Me.lblKojiShinkoKijun1)
        Me.pnlRight.Controls.Add(Me.lblBango27)
        Me.pnlRight.Controls.Add(Me.lblNobebaraiKijun1)
        Me.pnlRight.Controls.Add(Me.lblBango26)
        Me.pnlRight.Controls.Add(Me.lblKappuKijun1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine25)
        Me.pnlRight.Controls.Add(Me.lblYubinkyokuName2)
        Me.pnlRight.Controls.Add(Me.lblKappuKijun2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine32)
        Me.pnlRight.Location = New System.Drawing.Point(432, 497)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(384, 680)
        Me.pnlRight.TabIndex = 8
        Appearance312.BorderColor = System.Drawing.Color.Black
        Appearance312.TextHAlignAsString = "Center"
        Appearance312.TextVAlignAsString = "Middle"
        Me.lblBangoSpace.Appearance = Appearance312
        Me.lblBangoSpace.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBangoSpace.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBangoSpace.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBangoSpace.Location = New System.Drawing.Point(349, 235)
        Me.lblBangoSpace.Name = "lblBangoSpace"
        Me.lblBangoSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBangoSpace.Size = New System.Drawing.Size(28, 436)
        Me.lblBangoSpace.TabIndex = 1248
        Appearance313.TextHAlignAsString = "Left"
        Appearance313.TextVAlignAsString = "Middle"
        Me.AccountChangeLabel.Appearance = Appearance313
        Me.AccountChangeLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.AccountChangeLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.AccountChangeLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AccountChangeLabel.Location = New System.Drawing.Point(51, 641)
        Me.AccountChangeLabel.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.AccountChangeLabel.Name = "lblKozaDoiKbn"
        Me.AccountChangeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AccountChangeLabel.Size = New System.Drawing.Size(294, 26)
        Me.AccountChangeLabel.TabIndex = 1491
        Me.AccountChangeLabel.Text = "※公金受取口座に登録済みの口座を利用します。 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 「還付を受けようとする金融機関」は出力しません。"
        Me.JalnorexLine58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.Line_Verticalb
        Me.JalnorexLine58.Location = New System.Drawing.Point(34, 614)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine58.TabIndex = 1466
        Me.JalnorexLine58.TabStop = False
        Appearance314.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance314.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance314.FontData.SizeInPoints = 11.0!
        Appearance314.TextHAlignAsString = "Center"
        Appearance314.TextVAlignAsString = "Middle"
        Me.AccountChangeCheck.Appearance = Appearance314
        Me.AccountChangeCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.AccountChangeCheck.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.AccountChangeCheck.Location = New System.Drawing.Point(11, 620)
        Me.AccountChangeCheck.Name = "chkKozaDoiKbn"
        Me.AccountChangeCheck.Size = New System.Drawing.Size(300, 23)
        Me.AccountChangeCheck.TabIndex = 23
        Me.AccountChangeCheck.Text = "（個 人 の 方）公 金 受 取 口 座 の 利 用"
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.Line_All
        Me.JalnorexLine56.Location = New System.Drawing.Point(2, 614)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(375, 57)
        Me.JalnorexLine56.TabIndex = 1467
        Me.JalnorexLine56.TabStop = False
        Me.JalnorexLine46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.Line_BL_BR
        Me.JalnorexLine46.Location = New System.Drawing.Point(216, 206)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(133, 1)
        Me.JalnorexLine46.TabIndex = 1382
        Me.JalnorexLine46.TabStop = False
        Me.JalnorexLine45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Line_BL_BR
        Me.JalnorexLine45.Location = New System.Drawing.Point(216, 177)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(133, 1)
        Me.JalnorexLine45.TabIndex = 1381
        Me.JalnorexLine45.TabStop = False
        Me.JalnorexLine27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.Line_Verticalb
        Me.JalnorexLine27.Location = New System.Drawing.Point(254, 2)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine27.TabIndex = 1375
        Me.JalnorexLine27.TabStop = False
        Me.DeductionTaxPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.DeductionTaxPanel.Controls.Add(Me.optKoujoZeigakuCalc2)
        Me.DeductionTaxPanel.Controls.Add(Me.optKoujoZeigakuCalc1)
        Me.DeductionTaxPanel.Controls.Add(Me.optKoujoZeigakuCalc3)
        Me.DeductionTaxPanel.Location = New System.Drawing.Point(217, 149)
        Me.DeductionTaxPanel.Name = "pnlKojoZeigaku"
        Me.DeductionTaxPanel.Size = New System.Drawing.Size(132, 86)
        Me.DeductionTaxPanel.TabIndex = 5
        Me.optKoujoZeigakuCalc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKoujoZeigakuCalc2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKoujoZeigakuCalc2.Location = New System.Drawing.Point(12, 29)
        Me.optKoujoZeigakuCalc2.Name = "optKoujoZeigakuCalc2"
        Me.optKoujoZeigakuCalc2.Size = New System.Drawing.Size(116, 31)
        Me.optKoujoZeigakuCalc2.TabIndex = 11
        Me.optKoujoZeigakuCalc2.Text = "一 括 比 例" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "配 分 方 式"
        Me.optKoujoZeigakuCalc2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.optKoujoZeigakuCalc2.UseVisualStyleBackColor = False
        Me.optKoujoZeigakuCalc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKoujoZeigakuCalc1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKoujoZeigakuCalc1.Location = New System.Drawing.Point(12, -1)
        Me.optKoujoZeigakuCalc1.Name = "optKoujoZeigakuCalc1"
        Me.optKoujoZeigakuCalc1.Size = New System.Drawing.Size(116, 31)
        Me.optKoujoZeigakuCalc1.TabIndex = 10
        Me.optKoujoZeigakuCalc1.Text = "個 別 対 応" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "方 　  　式"
        Me.optKoujoZeigakuCalc1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.optKoujoZeigakuCalc1.UseVisualStyleBackColor = False
        Me.optKoujoZeigakuCalc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKoujoZeigakuCalc3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKoujoZeigakuCalc3.Location = New System.Drawing.Point(12, 61)
        Me.optKoujoZeigakuCalc3.Name = "optKoujoZeigakuCalc3"
        Me.optKoujoZeigakuCalc3.Size = New System.Drawing.Size(116, 21)
        Me.optKoujoZeigakuCalc3.TabIndex = 12
        Me.optKoujoZeigakuCalc3.Text = "全 額 控 除"
        Me.optKoujoZeigakuCalc3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.optKoujoZeigakuCalc3.UseVisualStyleBackColor = False
        Me.JalnorexLine29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.Line_Verticalb
        Me.JalnorexLine29.Location = New System.Drawing.Point(320, 2)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 148)
        Me.JalnorexLine29.TabIndex = 1377
        Me.JalnorexLine29.TabStop = False
        Me.JalnorexLine28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.Line_Verticalb
        Me.JalnorexLine28.Location = New System.Drawing.Point(284, 2)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 150)
        Me.JalnorexLine28.TabIndex = 1376
        Me.JalnorexLine28.TabStop = False
        Me.pnlTokurei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTokurei.Controls.Add(Me.chkTokureiYuko)
        Me.pnlTokurei.Controls.Add(Me.chkTokureiMuko)
        Me.pnlTokurei.Location = New System.Drawing.Point(217, 120)
        Me.pnlTokurei.Name = "pnlTokurei"
    End Sub

End Class
