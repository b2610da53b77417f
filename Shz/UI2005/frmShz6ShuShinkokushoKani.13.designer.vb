Partial Class frmShz6ShuShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim optShinkokushoSofuKbnAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim lblFurikomiKozaKbnAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim lblYokunenNoSofuAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim lblShinkokushoSofu2Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim lblShinkokushoSofu1Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim lblSofuYohiKbnAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.JalnorexLine9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine9.Location = New System.Drawing.Point(208, 168)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine9.TabIndex = 1235
        Me.JalnorexLine9.TabStop = False
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine8.Location = New System.Drawing.Point(208, 138)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine8.TabIndex = 1234
        Me.JalnorexLine8.TabStop = False
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine7.Location = New System.Drawing.Point(208, 114)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine7.TabIndex = 1233
        Me.JalnorexLine7.TabStop = False
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine5.Location = New System.Drawing.Point(208, 90)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine5.TabIndex = 1232
        Me.JalnorexLine5.TabStop = False
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine56.Location = New System.Drawing.Point(181, 604)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(30, 25)
        Me.JalnorexLine56.TabIndex = 1314
        Me.JalnorexLine56.TabStop = False
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine17.Location = New System.Drawing.Point(184, 628)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine17.TabIndex = 1315
        Me.JalnorexLine17.TabStop = False
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine20.Location = New System.Drawing.Point(184, 688)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine20.TabIndex = 1336
        Me.JalnorexLine20.TabStop = False
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine21.Location = New System.Drawing.Point(184, 718)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine21.TabIndex = 1337
        Me.JalnorexLine21.TabStop = False
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine33.Location = New System.Drawing.Point(208, 42)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine33.TabIndex = 1340
        Me.JalnorexLine33.TabStop = False
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine34.Location = New System.Drawing.Point(208, 252)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine34.TabIndex = 1341
        Me.JalnorexLine34.TabStop = False
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine35.Location = New System.Drawing.Point(208, 282)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine35.TabIndex = 1342
        Me.JalnorexLine35.TabStop = False
        Me.JalnorexLine22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(408, 750)
        Me.JalnorexLine22.TabIndex = 0
        Me.JalnorexLine22.TabStop = False
        'pnlLeft2
        Me.pnlLeft2.Controls.Add(Me.lblKaniKingaku26x2)
        Me.pnlLeft2.Controls.Add(Me.lblBango25)
        Me.pnlLeft2.Controls.Add(Me.txtKaniKingaku26)
        Me.pnlLeft2.Controls.Add(Me.lblKaniKingaku26x1)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine23)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine24)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine66)
        Me.pnlLeft2.Location = New System.Drawing.Point(8, 1239)
        Me.pnlLeft2.Name = "pnlLeft2"
        Me.pnlLeft2.Size = New System.Drawing.Size(415, 40)
        Me.pnlLeft2.TabIndex = 7
        'lblKaniKingaku26x2
        Me.lblKaniKingaku26x2.BackColor = System.Drawing.Color.LightGray
        Me.lblKaniKingaku26x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku26x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKaniKingaku26x2.IsEllipse = True
        Me.lblKaniKingaku26x2.Location = New System.Drawing.Point(190, 13)
        Me.lblKaniKingaku26x2.Name = "lblKaniKingaku26x2"
        Me.lblKaniKingaku26x2.Size = New System.Drawing.Size(14, 14)
        Me.lblKaniKingaku26x2.TabIndex = 1336
        Me.lblKaniKingaku26x2.TabStop = False
        Me.lblKaniKingaku26x2.Text = "26"
        Me.lblKaniKingaku26x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblBango25
        optShinkokushoSofuKbnAppearance.BorderColor = System.Drawing.Color.Black
        optShinkokushoSofuKbnAppearance.TextHAlignAsString = "Center"
        optShinkokushoSofuKbnAppearance.TextVAlignAsString = "Middle"
        Me.lblBango25.Appearance = optShinkokushoSofuKbnAppearance
        Me.lblBango25.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango25.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango25.Location = New System.Drawing.Point(384, 4)
        Me.lblBango25.Name = "lblBango25"
        Me.lblBango25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango25.Size = New System.Drawing.Size(25, 31)
        Me.lblBango25.TabIndex = 1241
        Me.lblBango25.Text = "60"
        'txtKaniKingaku26
        Me.txtKaniKingaku26.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku26.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKaniKingaku26.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku26.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku26.Location = New System.Drawing.Point(216, 9)
        Me.txtKaniKingaku26.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku26.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku26.Name = "txtKaniKingaku26"
        Me.txtKaniKingaku26.ReadOnly = True
        Me.txtKaniKingaku26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku26.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku26.TabIndex = 0
        Me.txtKaniKingaku26.TabStop = False
        Me.txtKaniKingaku26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaniKingaku26.Value = Nothing
        'lblKaniKingaku26x1
        lblFurikomiKozaKbnAppearance.BorderColor = System.Drawing.Color.Black
        lblFurikomiKozaKbnAppearance.TextHAlignAsString = "Center"
        lblFurikomiKozaKbnAppearance.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku26x1.Appearance = lblFurikomiKozaKbnAppearance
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
        'JalnorexLine23
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine23.Location = New System.Drawing.Point(208, 4)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine23.TabIndex = 1242
        Me.JalnorexLine23.TabStop = False
        'JalnorexLine24
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(3, 3)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(408, 33)
        Me.JalnorexLine24.TabIndex = 4
        Me.JalnorexLine24.TabStop = False
        'JalnorexLine66
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine66.Location = New System.Drawing.Point(184, 4)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(25, 30)
        Me.JalnorexLine66.TabIndex = 1338
        Me.JalnorexLine66.TabStop = False
        'lblYokunenSofu
        lblYokunenNoSofuAppearance.TextVAlignAsString = "Middle"
        Me.lblYokunenSofu.Appearance = lblYokunenNoSofuAppearance
        Me.lblYokunenSofu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokunenSofu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokunenSofu.Location = New System.Drawing.Point(628, 57)
        Me.lblYokunenSofu.Name = "lblYokunenSofu"
        Me.lblYokunenSofu.Size = New System.Drawing.Size(65, 26)
        Me.lblYokunenSofu.TabIndex = 1412
        Me.lblYokunenSofu.Text = "翌 年 以 降送 付 不 要"
        'pnlShinkokushoSofu
        Me.pnlShinkokushoSofu.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlShinkokushoSofu.Controls.Add(Me.lblShinkokushoSofu2)
        Me.pnlShinkokushoSofu.Controls.Add(Me.lblShinkokushoSofu1)
        Me.pnlShinkokushoSofu.Controls.Add(Me.optShinkokushoSofuKbn0)
        Me.pnlShinkokushoSofu.Controls.Add(Me.optShinkokushoSofuKbn1)
        Me.pnlShinkokushoSofu.Location = New System.Drawing.Point(693, 59)
        Me.pnlShinkokushoSofu.Name = "pnlShinkokushoSofu"
        Me.pnlShinkokushoSofu.Size = New System.Drawing.Size(125, 23)
        Me.pnlShinkokushoSofu.TabIndex = 3
        'lblShinkokushoSofu2
        lblShinkokushoSofu2Appearance.TextVAlignAsString = "Middle"
        Me.lblShinkokushoSofu2.Appearance = lblShinkokushoSofu2Appearance
        Me.lblShinkokushoSofu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokushoSofu2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoSofu2.Location = New System.Drawing.Point(62, 1)
        Me.lblShinkokushoSofu2.Name = "lblShinkokushoSofu2"
        Me.lblShinkokushoSofu2.Size = New System.Drawing.Size(32, 23)
        Me.lblShinkokushoSofu2.TabIndex = 1414
        Me.lblShinkokushoSofu2.Text = "不要"
        'lblShinkokushoSofu1
        lblShinkokushoSofu1Appearance.TextVAlignAsString = "Middle"
        Me.lblShinkokushoSofu1.Appearance = lblShinkokushoSofu1Appearance
        Me.lblShinkokushoSofu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokushoSofu1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoSofu1.Location = New System.Drawing.Point(6, 0)
        Me.lblShinkokushoSofu1.Name = "lblShinkokushoSofu1"
        Me.lblShinkokushoSofu1.Size = New System.Drawing.Size(24, 23)
        Me.lblShinkokushoSofu1.TabIndex = 1413
        Me.lblShinkokushoSofu1.Text = "要"
        'optShinkokushoSofuKbn0
        Me.optShinkokushoSofuKbn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optShinkokushoSofuKbn0.Location = New System.Drawing.Point(103, 0)
        Me.optShinkokushoSofuKbn0.Name = "optShinkokushoSofuKbn0"
        Me.optShinkokushoSofuKbn0.Size = New System.Drawing.Size(16, 23)
        Me.optShinkokushoSofuKbn0.TabIndex = 1
        Me.optShinkokushoSofuKbn0.UseVisualStyleBackColor = False
        'optShinkokushoSofuKbn1
        Me.optShinkokushoSofuKbn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optShinkokushoSofuKbn1.Checked = True
        Me.optShinkokushoSofuKbn1.Location = New System.Drawing.Point(41, 0)
        Me.optShinkokushoSofuKbn1.Name = "optShinkokushoSofuKbn1"
        Me.optShinkokushoSofuKbn1.Size = New System.Drawing.Size(16, 23)
        Me.optShinkokushoSofuKbn1.TabIndex = 0
        Me.optShinkokushoSofuKbn1.TabStop = True
        Me.optShinkokushoSofuKbn1.UseVisualStyleBackColor = False
        'lblSofuYohiKbn
        lblSofuYohiKbnAppearance.TextVAlignAsString = "Middle"
        Me.lblSofuYohiKbn.Appearance = lblSofuYohiKbnAppearance
        Me.lblSofuYohiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSofuYohiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSofuYohiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSofuYohiKbn.Location = New System.Drawing.Point(625, 56)
        Me.lblSofuYohiKbn.Name = "lblSofuYohiKbn"
        Me.lblSofuYohiKbn.Size = New System.Drawing.Size(194, 28)
        Me.lblSofuYohiKbn.TabIndex = 1407
        'JalnorexLine80
        Me.JalnorexLine80.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine80.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine80.LineWidth = 2
        Me.JalnorexLine80.Location = New System.Drawing.Point(623, 54)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(198, 31)
        Me.JalnorexLine80.TabIndex = 1406
        Me.JalnorexLine80.TabStop = False
        'frmShz6ShuShinkokushoKani
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz6ShuShinkokushoKani"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlZeimushoShoriran.ResumeLayout(False)
        CType(Me.txtSeiriCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYohi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShokan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRangaiUpper.ResumeLayout(False)
        CType(Me.txtRangaiUpper2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiUpper1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRangaiLower.ResumeLayout(False)
        CType(Me.txtRangaiLower2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiLower1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNozeiInfo.ResumeLayout(False)
        Me.pnlNozeiInfo.PerformLayout()
        CType(Me.txtNozeichiTel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNozeichiAddressInyoMoto.ResumeLayout(False)
        CType(Me.txtNozeichiAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeiriTantoshaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaNameFrigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYagoFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeimuShochoName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNengappi.ResumeLayout(False)
        Me.pnlNengappi.PerformLayout()
        CType(Me.cboShinkokusho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRight.ResumeLayout(False)
        Me.pnlRight.PerformLayout()
        CType(Me.txtKazeiUriage6Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoShohizei63PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoShohizei4PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHyojun63PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizei4PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizei63PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHyojun4PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizei3PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHyojun3PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBankName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboYokinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShitenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShitenKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBankKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage5Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage4Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage3Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage2Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage6Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage1Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKozaBango, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYubinkyokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokinNo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokinNo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTokureiMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTokureiYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGenkinShugiMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGenkinShugiYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKojiShinkoKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKojiShinkoKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNobebaraiKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNobebaraiKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage5Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage4Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage3Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage2Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage1Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKappuKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKappuKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTokureitekiyoMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTokureitekiyoYuko, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeft1.ResumeLayout(False)
        CType(Me.txtKaniKingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeft2.ResumeLayout(False)
        CType(Me.txtKaniKingaku26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShinkokushoSofu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
