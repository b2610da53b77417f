Partial Public Class frmShzShinkokushoIppan

    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    '' 注意: 次のプロシージャは Windows フォーム デザイナで必要です。
    '' Windows フォーム デザイナを使用して変更できます。  
    '' コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblKojotaishoSirezeigaku.Location = New System.Drawing.Point(27, 114)
        Me.lblKojotaishoSirezeigaku.Name = "lblKojotaishoSirezeigaku"
        Me.lblKojotaishoSirezeigaku.Size = New System.Drawing.Size(158, 25)
        Me.lblKojotaishoSirezeigaku.TabIndex = 905
        Me.lblKojotaishoSirezeigaku.Text = "控除対象仕入税額"
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblBango3.Appearance = Appearance2
        Me.lblBango3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango3.Location = New System.Drawing.Point(384, 90)
        Me.lblBango3.Name = "lblBango3"
        Me.lblBango3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango3.Size = New System.Drawing.Size(25, 25)
        Me.lblBango3.TabIndex = 903
        Me.lblBango3.Text = "07"
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblNo3.Appearance = Appearance1
        Me.lblNo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.Location = New System.Drawing.Point(184, 90)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo3.Size = New System.Drawing.Size(25, 25)
        Me.lblNo3.TabIndex = 900
        Me.lblNo3.Text = "③"
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKojokadaityoseizeigaku.Appearance = Appearance3
        Me.lblKojokadaityoseizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojokadaityoseizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojokadaityoseizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojokadaityoseizeigaku.JustifyFull = True
        Me.lblKojokadaityoseizeigaku.JustifyPaddingLeft = 10
        Me.lblKojokadaityoseizeigaku.JustifyPaddingRight = 10
        Me.lblKojokadaityoseizeigaku.Location = New System.Drawing.Point(5, 90)
        Me.lblKojokadaityoseizeigaku.Name = "lblKojokadaityoseizeigaku"
        Me.lblKojokadaityoseizeigaku.Size = New System.Drawing.Size(180, 25)
        Me.lblKojokadaityoseizeigaku.TabIndex = 899
        Me.lblKojokadaityoseizeigaku.Text = "控除過大調整税額"
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblBango2.Appearance = Appearance4
        Me.lblBango2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango2.Location = New System.Drawing.Point(384, 66)
        Me.lblBango2.Name = "lblBango2"
        Me.lblBango2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango2.Size = New System.Drawing.Size(25, 25)
        Me.lblBango2.TabIndex = 898
        Me.lblBango2.Text = "06"
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNo2.Appearance = Appearance5
        Me.lblNo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(184, 66)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo2.Size = New System.Drawing.Size(25, 25)
        Me.lblNo2.TabIndex = 895
        Me.lblNo2.Text = "②"
        Appearance18.BorderColor = System.Drawing.Color.Black
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblShohizeigaku1.Appearance = Appearance18
        Me.lblShohizeigaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShohizeigaku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeigaku1.JustifyFull = True
        Me.lblShohizeigaku1.JustifyPaddingLeft = 10
        Me.lblShohizeigaku1.JustifyPaddingRight = 10
        Me.lblShohizeigaku1.Location = New System.Drawing.Point(5, 66)
        Me.lblShohizeigaku1.Name = "lblShohizeigaku1"
        Me.lblShohizeigaku1.Size = New System.Drawing.Size(180, 25)
        Me.lblShohizeigaku1.TabIndex = 894
        Me.lblShohizeigaku1.Text = "消費税額"
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblBango1.Appearance = Appearance6
        Me.lblBango1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango1.Location = New System.Drawing.Point(384, 42)
        Me.lblBango1.Name = "lblBango1"
        Me.lblBango1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango1.Size = New System.Drawing.Size(25, 25)
        Me.lblBango1.TabIndex = 893
        Me.lblBango1.Text = "03"
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot_3
        Me.JalnorexLine6.Location = New System.Drawing.Point(209, 42)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(200, 1)
        Me.JalnorexLine6.TabIndex = 892
        Me.JalnorexLine6.TabStop = False
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblNo1.Appearance = Appearance11
        Me.lblNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(184, 27)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo1.Size = New System.Drawing.Size(25, 40)
        Me.lblNo1.TabIndex = 890
        Me.lblNo1.Text = "①"
        Appearance17.BorderColor = System.Drawing.Color.Black
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojungaku1.Appearance = Appearance17
        Me.lblKazeiHyojungaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiHyojungaku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiHyojungaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojungaku1.JustifyFull = True
        Me.lblKazeiHyojungaku1.JustifyPaddingLeft = 10
        Me.lblKazeiHyojungaku1.JustifyPaddingRight = 10
        Me.lblKazeiHyojungaku1.Location = New System.Drawing.Point(5, 27)
        Me.lblKazeiHyojungaku1.Name = "lblKazeiHyojungaku1"
        Me.lblKazeiHyojungaku1.Size = New System.Drawing.Size(180, 40)
        Me.lblKazeiHyojungaku1.TabIndex = 866
        Me.lblKazeiHyojungaku1.Text = "課税標準額"
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblShohizeiKeisan.Appearance = Appearance13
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
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine4.Location = New System.Drawing.Point(208, 66)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine4.TabIndex = 1231
        Me.JalnorexLine4.TabStop = False
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine11.Location = New System.Drawing.Point(208, 220)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine11.TabIndex = 1237
        Me.JalnorexLine11.TabStop = False
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine10.Location = New System.Drawing.Point(208, 191)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine10.TabIndex = 1236
        Me.JalnorexLine10.TabStop = False
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine9.Location = New System.Drawing.Point(208, 167)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine9.TabIndex = 1235
        Me.JalnorexLine9.TabStop = False
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine8.Location = New System.Drawing.Point(208, 138)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine8.TabIndex = 1234
        Me.JalnorexLine8.TabStop = False
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine7.Location = New System.Drawing.Point(208, 114)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine7.TabIndex = 1233
        Me.JalnorexLine7.TabStop = False
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine5.Location = New System.Drawing.Point(208, 90)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine5.TabIndex = 1232
        Me.JalnorexLine5.TabStop = False
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine56.Location = New System.Drawing.Point(184, 606)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(25, 25)
        Me.JalnorexLine56.TabIndex = 1314
        Me.JalnorexLine56.TabStop = False
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine17.Location = New System.Drawing.Point(184, 630)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(25, 30)
        Me.JalnorexLine17.TabIndex = 1315
        Me.JalnorexLine17.TabStop = False
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine20.Location = New System.Drawing.Point(184, 688)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(25, 30)
        Me.JalnorexLine20.TabIndex = 1336
        Me.JalnorexLine20.TabStop = False
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine21.Location = New System.Drawing.Point(184, 717)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(25, 30)
        Me.JalnorexLine21.TabIndex = 1337
        Me.JalnorexLine21.TabStop = False
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine33.Location = New System.Drawing.Point(208, 42)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine33.TabIndex = 1340
        Me.JalnorexLine33.TabStop = False
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine34.Location = New System.Drawing.Point(208, 249)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine34.TabIndex = 1341
        Me.JalnorexLine34.TabStop = False
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine35.Location = New System.Drawing.Point(208, 278)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine35.TabIndex = 1342
        Me.JalnorexLine35.TabStop = False
        Me.JalnorexLine22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(408, 748)
        Me.JalnorexLine22.TabIndex = 1338
        Me.JalnorexLine22.TabStop = False
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Me.gpbKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance25.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance25
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 88
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.Location = New System.Drawing.Point(8, 8)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(712, 56)
        Me.lblKoteiGuide.TabIndex = 0
        Me.JalnorexPanel4.Controls.Add(Me.lblNo26)
        Me.JalnorexPanel4.Controls.Add(Me.lblBango25)
        Me.JalnorexPanel4.Controls.Add(Me.txtSyohizeiGokei)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel102)
        Me.JalnorexPanel4.Controls.Add(Me.lblShohizeiGokei)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine23)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine24)
        Me.JalnorexPanel4.Location = New System.Drawing.Point(8, 1221)
        Me.JalnorexPanel4.Name = "JalnorexPanel4"
        Me.JalnorexPanel4.Size = New System.Drawing.Size(415, 40)
        Me.JalnorexPanel4.TabIndex = 84
        Me.lblNo26.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblNo26.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo26.IsEllipse = True
        Me.lblNo26.Location = New System.Drawing.Point(190, 13)
        Me.lblNo26.Name = "lblNo26"
        Me.lblNo26.Size = New System.Drawing.Size(14, 14)
        Me.lblNo26.TabIndex = 1336
        Me.lblNo26.TabStop = False
        Me.lblNo26.Text = "26"
        Me.lblNo26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance20.BorderColor = System.Drawing.Color.Black
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblBango25.Appearance = Appearance20
        Me.lblBango25.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango25.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango25.Location = New System.Drawing.Point(384, 4)
        Me.lblBango25.Name = "lblBango25"
        Me.lblBango25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango25.Size = New System.Drawing.Size(25, 30)
        Me.lblBango25.TabIndex = 1241
        Me.lblBango25.Text = "60"
        Me.txtSyohizeiGokei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSyohizeiGokei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyohizeiGokei.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtSyohizeiGokei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSyohizeiGokei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSyohizeiGokei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSyohizeiGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyohizeiGokei.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSyohizeiGokei.Location = New System.Drawing.Point(216, 9)
        Me.txtSyohizeiGokei.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSyohizeiGokei.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSyohizeiGokei.Name = "txtSyohizeiGokei"
        Me.txtSyohizeiGokei.ReadOnly = True
        Me.txtSyohizeiGokei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSyohizeiGokei.Size = New System.Drawing.Size(160, 21)
        Me.txtSyohizeiGokei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSyohizeiGokei.TabIndex = 0
        Me.txtSyohizeiGokei.TabStop = False
        Me.txtSyohizeiGokei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSyohizeiGokei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSyohizeiGokei.Value = Nothing
        Appearance23.BorderColor = System.Drawing.Color.Black
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.JalnorexLabel102.Appearance = Appearance23
        Me.JalnorexLabel102.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel102.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel102.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel102.Location = New System.Drawing.Point(184, 4)
        Me.JalnorexLabel102.Name = "JalnorexLabel102"
        Me.JalnorexLabel102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel102.Size = New System.Drawing.Size(25, 30)
        Me.JalnorexLabel102.TabIndex = 1239
        Appearance24.BorderColor = System.Drawing.Color.Black
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblShohizeiGokei.Appearance = Appearance24
        Me.lblShohizeiGokei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShohizeiGokei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeiGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeiGokei.JustifyPaddingLeft = 10
        Me.lblShohizeiGokei.JustifyPaddingRight = 10
        Me.lblShohizeiGokei.Location = New System.Drawing.Point(5, 4)
        Me.lblShohizeiGokei.Name = "lblShohizeiGokei"
        Me.lblShohizeiGokei.Size = New System.Drawing.Size(180, 30)
        Me.lblShohizeiGokei.TabIndex = 1238
        Me.lblShohizeiGokei.Text = "消費税及び地方消費税の　合計(納付又は還付)税額"
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine23.Location = New System.Drawing.Point(208, 4)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine23.TabIndex = 1242
        Me.JalnorexLine23.TabStop = False
        Me.JalnorexLine24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Underline
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(408, 34)
        Me.JalnorexLine24.TabIndex = 0
        Me.JalnorexLine24.TabStop = False
        Me.JalnorexPanel5.Controls.Add(Me.pnlShin)
        Me.JalnorexPanel5.Controls.Add(Me.pnlKyu)
        Me.JalnorexPanel5.Controls.Add(Me.cboYokin)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel12)
        Me.JalnorexPanel5.Controls.Add(Me.lblKanpuukeKinyu)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel16)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel13)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel11)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel149)
        Me.JalnorexPanel5.Controls.Add(Me.lblTyokinKigoNo1)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel9)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel8)
        Me.JalnorexPanel5.Controls.Add(Me.txtTyokinKigoNo1)
        Me.JalnorexPanel5.Controls.Add(Me.txtTyokinKigoNo2)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel6)
        Me.JalnorexPanel5.Controls.Add(Me.txtKozaNo)
        Me.JalnorexPanel5.Controls.Add(Me.lblBango31)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLine27)
        Me.JalnorexPanel5.Controls.Add(Me.optZengakuKojo)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLine46)
        Me.JalnorexPanel5.Controls.Add(Me.optIkkatsuHirei)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLine45)
        Me.JalnorexPanel5.Controls.Add(Me.optKobetsuTaio)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel4)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLine29)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLine28)
        Me.JalnorexPanel5.Controls.Add(Me.chkShohizeigakukeisanTokureiMuko)
        Me.JalnorexPanel5.Controls.Add(Me.chkShohizeigakukeisanTokureiYuko)
        Me.JalnorexPanel5.Controls.Add(Me.chkGenkinshugiKaikeiMuko)
        Me.JalnorexPanel5.Controls.Add(Me.chkGenkinshugiKaikeiYuko)
        Me.JalnorexPanel5.Controls.Add(Me.chkKojisinkoKijunMuko)
        Me.JalnorexPanel5.Controls.Add(Me.chkKojisinkoKijunYuko)
        Me.JalnorexPanel5.Controls.Add(Me.chkNobebaraiKijunMuko)
        Me.JalnorexPanel5.Controls.Add(Me.chkNobebaraiKijunYuko)
        Me.JalnorexPanel5.Controls.Add(Me.txtKinyu1)
        Me.JalnorexPanel5.Controls.Add(Me.txtPersentFree2)
        Me.JalnorexPanel5.Controls.Add(Me.txtPersentFree1)
        Me.JalnorexPanel5.Controls.Add(Me.txtYubinkyoku)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLine26)
        Me.JalnorexPanel5.Controls.Add(Me.lblKozaNo)
        Me.JalnorexPanel5.Controls.Add(Me.lblYokin)
        Me.JalnorexPanel5.Controls.Add(Me.cboKinyu2)
        Me.JalnorexPanel5.Controls.Add(Me.txtKinyu2)
        Me.JalnorexPanel5.Controls.Add(Me.cboKinyu1)
        Me.JalnorexPanel5.Controls.Add(Me.txtKijunKikanKaeiUriagedaka)
        Me.JalnorexPanel5.Controls.Add(Me.lblEn4)
        Me.JalnorexPanel5.Controls.Add(Me.lblKyuzeiritugaku2)
        Me.JalnorexPanel5.Controls.Add(Me.lblKijunKikanKaeiUriagedaka)
        Me.JalnorexPanel5.Controls.Add(Me.txtPersentFreeKingaku2)
        Me.JalnorexPanel5.Controls.Add(Me.lblEn3)
        Me.JalnorexPanel5.Controls.Add(Me.txt3Persent2)
        Me.JalnorexPanel5.Controls.Add(Me.lblEn2)
        Me.JalnorexPanel5.Controls.Add(Me.txt4Persent2)
        Me.JalnorexPanel5.Controls.Add(Me.lblEn1)
        Me.JalnorexPanel5.Controls.Add(Me.txtPersentFreeKingaku1)
        Me.JalnorexPanel5.Controls.Add(Me.lblSenen3)
        Me.JalnorexPanel5.Controls.Add(Me.txt3Persent1)
        Me.JalnorexPanel5.Controls.Add(Me.lblSenen2)
        Me.JalnorexPanel5.Controls.Add(Me.txt4Persent1)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel148)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel147)
        Me.JalnorexPanel5.Controls.Add(Me.lbl3Persent2)
        Me.JalnorexPanel5.Controls.Add(Me.lbl3Persent1)
        Me.JalnorexPanel5.Controls.Add(Me.lbl4Persent2)
        Me.JalnorexPanel5.Controls.Add(Me.lblKyuzeiritugaku1)
        Me.JalnorexPanel5.Controls.Add(Me.lbl4Persent1)
        Me.JalnorexPanel5.Controls.Add(Me.lblShohizeigaku2)
        Me.JalnorexPanel5.Controls.Add(Me.lblKazeiHyojungaku2)
        Me.JalnorexPanel5.Controls.Add(Me.lblUtiwake)
        Me.JalnorexPanel5.Controls.Add(Me.lblSankoJiko)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel124)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel119)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel114)
        Me.JalnorexPanel5.Controls.Add(Me.lblFukijiko)
        Me.JalnorexPanel5.Controls.Add(Me.lblBango30)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel131)
        Me.JalnorexPanel5.Controls.Add(Me.lblShohizeigakukeisanTokurei)
        Me.JalnorexPanel5.Controls.Add(Me.lblBango29)
        Me.JalnorexPanel5.Controls.Add(Me.lblGenkinshugiKaikei)
        Me.JalnorexPanel5.Controls.Add(Me.lblBango28)
        Me.JalnorexPanel5.Controls.Add(Me.lblKojisinkoKijun)
        Me.JalnorexPanel5.Controls.Add(Me.lblBango27)
        Me.JalnorexPanel5.Controls.Add(Me.lblNobebaraiKijun)
        Me.JalnorexPanel5.Controls.Add(Me.lblBango26)
        Me.JalnorexPanel5.Controls.Add(Me.lblKappuKijun)
        Me.JalnorexPanel5.Controls.Add(Me.lblSenen1)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLine25)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel21)
        Me.JalnorexPanel5.Controls.Add(Me.chkKappuKijunMuko)
        Me.JalnorexPanel5.Controls.Add(Me.chkKappuKijunYuko)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLabel110)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLine32)
    End Sub

End Class
