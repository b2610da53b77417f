Partial Class frmShz10PerShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase


    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShz10PerShinkokushoKani))
        '
        'lblIppanKingaku1No
        '
        Me.lblIppanKingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku1No.Location = New System.Drawing.Point(184, 27)
        Me.lblIppanKingaku1No.Name = "lblIppanKingaku1No"
        Me.lblIppanKingaku1No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku1No.Size = New System.Drawing.Size(25, 40)
        Me.lblIppanKingaku1No.TabIndex = 890
        Me.lblIppanKingaku1No.Text = "①"
        '
        'lblKaniKingaku1x1
        '
        appearance12.BorderColor = System.Drawing.Color.Black
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku1x1.Appearance = appearance12
        Me.lblKaniKingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku1x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku1x1.JustifyFull = True
        Me.lblKaniKingaku1x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku1x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku1x1.Location = New System.Drawing.Point(5, 27)
        Me.lblKaniKingaku1x1.Name = "lblKaniKingaku1x1"
        Me.lblKaniKingaku1x1.Size = New System.Drawing.Size(180, 40)
        Me.lblKaniKingaku1x1.TabIndex = 866
        Me.lblKaniKingaku1x1.Text = "課税標準額"
        '
        'lblShohizeiKeisan
        '
        appearance13.BorderColor = System.Drawing.Color.Black
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblShohizeiKeisan.Appearance = appearance13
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
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine4.Location = New System.Drawing.Point(208, 66)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine4.TabIndex = 1231
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine11.Location = New System.Drawing.Point(208, 222)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine11.TabIndex = 1237
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine10.Location = New System.Drawing.Point(208, 192)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine10.TabIndex = 1236
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine9.Location = New System.Drawing.Point(208, 168)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine9.TabIndex = 1235
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine8.Location = New System.Drawing.Point(208, 138)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine8.TabIndex = 1234
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine7.Location = New System.Drawing.Point(208, 114)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine7.TabIndex = 1233
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine5.Location = New System.Drawing.Point(208, 90)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine5.TabIndex = 1232
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine56.Location = New System.Drawing.Point(181, 604)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(30, 25)
        Me.JalnorexLine56.TabIndex = 1314
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine17.Location = New System.Drawing.Point(184, 628)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine17.TabIndex = 1315
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine20.Location = New System.Drawing.Point(184, 688)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine20.TabIndex = 1336
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine21.Location = New System.Drawing.Point(184, 718)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine21.TabIndex = 1337
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine33.Location = New System.Drawing.Point(208, 42)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine33.TabIndex = 1340
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine34.Location = New System.Drawing.Point(208, 252)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine34.TabIndex = 1341
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine35.Location = New System.Drawing.Point(208, 282)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine35.TabIndex = 1342
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(408, 750)
        Me.JalnorexLine22.TabIndex = 0
        Me.JalnorexLine22.TabStop = False
        '
        'pnlLeft2
        '
        Me.pnlLeft2.Controls.Add(Me.lblIppanKingaku26No)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine77)
        Me.pnlLeft2.Controls.Add(Me.txtKaniKingaku26)
        Me.pnlLeft2.Controls.Add(Me.lblBango25)
        Me.pnlLeft2.Controls.Add(Me.lblKaniKingaku26x1)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine23)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine24)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine66)
        Me.pnlLeft2.Location = New System.Drawing.Point(8, 1269)
        Me.pnlLeft2.Name = "pnlLeft2"
        Me.pnlLeft2.Size = New System.Drawing.Size(415, 40)
        Me.pnlLeft2.TabIndex = 8
        '
        'lblIppanKingaku26No
        '
        Me.lblIppanKingaku26No.BackColor = System.Drawing.Color.LightGray
        Me.lblIppanKingaku26No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku26No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku26No.IsEllipse = True
        Me.lblIppanKingaku26No.Location = New System.Drawing.Point(190, 13)
        Me.lblIppanKingaku26No.Name = "lblIppanKingaku26No"
        Me.lblIppanKingaku26No.Size = New System.Drawing.Size(14, 13)
        Me.lblIppanKingaku26No.TabIndex = 1336
        Me.lblIppanKingaku26No.TabStop = False
        Me.lblIppanKingaku26No.Text = "26"
        Me.lblIppanKingaku26No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine77.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine77.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine77.Location = New System.Drawing.Point(184, 4)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine77.TabIndex = 1339
        Me.JalnorexLine77.TabStop = False
        '
        'txtKaniKingaku26
        '
        Me.txtKaniKingaku26.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku26.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKaniKingaku26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.[System])
        Me.txtKaniKingaku26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku26.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku26.Location = New System.Drawing.Point(216, 9)
        Me.txtKaniKingaku26.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku26.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku26.Name = "txtKaniKingaku26"
        Me.txtKaniKingaku26.ReadOnly = True
        Me.txtKaniKingaku26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku26.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku26.Spin = New GrapeCity.Win.Input.Spin(0D, 1D, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.[System])
        Me.txtKaniKingaku26.TabIndex = 0
        Me.txtKaniKingaku26.Value = Nothing
        '
        'lblBango25
        '
        appearance10.BorderColor = System.Drawing.Color.Black
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblBango25.Appearance = appearance10
        Me.lblBango25.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango25.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango25.Location = New System.Drawing.Point(384, 4)
        Me.lblBango25.Name = "lblBango25"
        Me.lblBango25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango25.Size = New System.Drawing.Size(25, 31)
        Me.lblBango25.TabIndex = 1241
        Me.lblBango25.Text = "60"
        '
        'lblKaniKingaku26x1
        '
        appearance11.BorderColor = System.Drawing.Color.Black
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku26x1.Appearance = appearance11
        Me.lblKaniKingaku26x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku26x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku26x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku26x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku26x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku26x1.Location = New System.Drawing.Point(5, 4)
        Me.lblKaniKingaku26x1.Name = "lblKaniKingaku26x1"
        Me.lblKaniKingaku26x1.Size = New System.Drawing.Size(180, 31)
        Me.lblKaniKingaku26x1.TabIndex = 1238
        Me.lblKaniKingaku26x1.Text = "消費税及び地方消費税の　合計(納付又は還付)税額"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine23.Location = New System.Drawing.Point(208, 4)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine23.TabIndex = 1242
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(408, 35)
        Me.JalnorexLine24.TabIndex = 4
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine66.Location = New System.Drawing.Point(184, 4)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(25, 30)
        Me.JalnorexLine66.TabIndex = 1338
        Me.JalnorexLine66.TabStop = False
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 861
        Me.uclFixGuide.TabStop = False
        '
        'frmShz10PerShinkokushoKani
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz10PerShinkokushoKani"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(false)
        Me.pnlTsuchiKiboKbn.ResumeLayout(false)
        CType(Me.chkTsuchiKiboKbn,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlShinkokushoYoshiki2Kbn.ResumeLayout(false)
        CType(Me.chkNewCoronaKigenEnchoKbn,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlZeirishiOin.ResumeLayout(false)
        Me.pnlZeirishiOin.PerformLayout
        CType(Me.txtZeirishiName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtJimushoName,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlRangaiLower.ResumeLayout(false)
        CType(Me.txtRangaiLower2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRangaiLower1,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlZeirishiho.ResumeLayout(false)
        CType(Me.txtZeirishiho33Jo2Kbn,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtZeirishiho30JoKbn,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlZeimushoShoriran.ResumeLayout(false)
        CType(Me.chkFurikaeKeizokuKbn,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSeiriCode,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtYohi,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShokan,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlRangaiUpper.ResumeLayout(false)
        CType(Me.txtRangaiUpper2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRangaiUpper1,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlNozeiInfo.ResumeLayout(false)
        Me.pnlNozeiInfo.PerformLayout
        CType(Me.txtHojinNumber,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlNozeichiAddressInyoMoto.ResumeLayout(false)
        CType(Me.txtNozeichiAddress2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDaihyoshaName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDaihyoshaFrigana,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtYago,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtYagoFurigana,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNozeichiAddress1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtZeimuShochoName,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlNengappi.ResumeLayout(false)
        Me.pnlNengappi.PerformLayout
        CType(Me.cboShinkokushoKbn,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlRight.ResumeLayout(false)
        Me.pnlRight.PerformLayout
        CType(Me.chkKozaDoiKbn,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlKojiShinkoKijun.ResumeLayout(false)
        CType(Me.chkKojiShinkoKijunYuko,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkKojiShinkoKijunMuko,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlTokurei.ResumeLayout(false)
        CType(Me.chkTokureiYuko,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkTokureiMuko,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlGenkinShugi.ResumeLayout(false)
        CType(Me.chkGenkinShugiYuko,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkGenkinShugiMuko,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlNobebaraiKijun.ResumeLayout(false)
        CType(Me.chkNobebaraiKijunYuko,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkNobebaraiKijunMuko,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlKappuKijun.ResumeLayout(false)
        CType(Me.chkKappuKijunYuko,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkKappuKijunMuko,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKazeiUriage6Rate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cboBankName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cboYokinName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShitenName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cboShitenKbn,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cboBankKbn,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKazeiUriage5Kingaku,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKazeiUriage4Kingaku,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKazeiUriage3Kingaku,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKazeiUriage2Kingaku,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKazeiUriage6Kingaku,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKazeiUriage1Kingaku,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKozaBango,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtYubinkyokuName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtYokinNo2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtYokinNo1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKazeiUriage5Rate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKazeiUriage4Rate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKazeiUriage3Rate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKazeiUriage2Rate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKazeiUriage1Rate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkTokureitekiyoMuko,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkTokureitekiyoYuko,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlLeft1.ResumeLayout(false)
        CType(Me.txtKaniKingaku15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku25,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKaniKingaku7,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlLeft2.ResumeLayout(false)
        CType(Me.txtKaniKingaku26,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub
End Class
