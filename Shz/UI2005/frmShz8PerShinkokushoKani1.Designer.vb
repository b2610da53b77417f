Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmShz8PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim appBango25 As New Infragistics.Win.Appearance
        Dim appKaniKingaku26x1 As New Infragistics.Win.Appearance
        Dim appYokunenSofu As New Infragistics.Win.Appearance
        Dim appShinkokushoSofu2 As New Infragistics.Win.Appearance
        Dim appShinkokushoSofu1 As New Infragistics.Win.Appearance
        Dim appSofuYohiKbn As New Infragistics.Win.Appearance
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = JalnorexLine.LineTypes.DashDot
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
        Me.JalnorexLine33.LineType = JalnorexLine.LineTypes.DashDot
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
        Me.JalnorexLine34.LineType = JalnorexLine.LineTypes.DashDot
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
        Me.JalnorexLine35.LineType = JalnorexLine.LineTypes.DashDot
        Me.JalnorexLine35.Location = New System.Drawing.Point(208, 282)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine35.TabIndex = 1342
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = JalnorexLine.LineTypes.DashDot
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(408, 750)
        Me.JalnorexLine22.TabIndex = 0
        Me.JalnorexLine22.TabStop = False
        '
        'pnlLeft2
        '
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
        '
        'lblKaniKingaku26x2
        '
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
        '
        'lblBango25
        '
        appBango25.BorderColor = System.Drawing.Color.Black
        appBango25.TextHAlignAsString = "Center"
        appBango25.TextVAlignAsString = "Middle"
        Me.lblBango25.Appearance = appBango25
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
        'txtKaniKingaku26
        '
        Me.txtKaniKingaku26.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku26.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKaniKingaku26.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku26.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku26.Location = New System.Drawing.Point(216, 9)
        Me.txtKaniKingaku26.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku26.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku26.Name = "txtKaniKingaku26"
        Me.txtKaniKingaku26.ReadOnly = True
        Me.txtKaniKingaku26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKaniKingaku26.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku26.TabIndex = 0
        Me.txtKaniKingaku26.TabStop = False
        Me.txtKaniKingaku26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaniKingaku26.Value = Nothing
        '
        'lblKaniKingaku26x1
        '
        appKaniKingaku26x1.BorderColor = System.Drawing.Color.Black
        appKaniKingaku26x1.TextHAlignAsString = "Center"
        appKaniKingaku26x1.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku26x1.Appearance = appKaniKingaku26x1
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
        Me.JalnorexLine23.LineType = JalnorexLine.LineTypes.DashDot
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
        Me.JalnorexLine24.LineType = JalnorexLine.LineTypes.DashDot
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(3, 3)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(408, 33)
        Me.JalnorexLine24.TabIndex = 4
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine66.LineType = JalnorexLine.LineTypes.DashDot
        Me.JalnorexLine66.Location = New System.Drawing.Point(184, 4)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(25, 30)
        Me.JalnorexLine66.TabIndex = 1338
        Me.JalnorexLine66.TabStop = False
        '
        'lblYokunenSofu
        '
        appYokunenSofu.TextVAlignAsString = "Middle"
        Me.lblYokunenSofu.Appearance = appYokunenSofu
        Me.lblYokunenSofu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokunenSofu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokunenSofu.Location = New System.Drawing.Point(628, 57)
        Me.lblYokunenSofu.Name = "lblYokunenSofu"
        Me.lblYokunenSofu.Size = New System.Drawing.Size(65, 26)
        Me.lblYokunenSofu.TabIndex = 1412
        Me.lblYokunenSofu.Text = "翌 年 以 降送 付 不 要"
        '
        'pnlShinkokushoSofu
        '
        Me.pnlShinkokushoSofu.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlShinkokushoSofu.Controls.Add(Me.lblShinkokushoSofu2)
        Me.pnlShinkokushoSofu.Controls.Add(Me.lblShinkokushoSofu1)
        Me.pnlShinkokushoSofu.Controls.Add(Me.optShinkokushoSofuKbn0)
        Me.pnlShinkokushoSofu.Controls.Add(Me.optShinkokushoSofuKbn1)
        Me.pnlShinkokushoSofu.Location = New System.Drawing.Point(693, 59)
        Me.pnlShinkokushoSofu.Name = "pnlShinkokushoSofu"
        Me.pnlShinkokushoSofu.Size = New System.Drawing.Size(125, 23)
        Me.pnlShinkokushoSofu.TabIndex = 3
        '
        'lblShinkokushoSofu2
        '
        appShinkokushoSofu2.TextVAlignAsString = "Middle"
        Me.lblShinkokushoSofu2.Appearance = appShinkokushoSofu2
        Me.lblShinkokushoSofu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokushoSofu2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoSofu2.Location = New System.Drawing.Point(62, 1)
        Me.lblShinkokushoSofu2.Name = "lblShinkokushoSofu2"
        Me.lblShinkokushoSofu2.Size = New System.Drawing.Size(32, 23)
        Me.lblShinkokushoSofu2.TabIndex = 1414
        Me.lblShinkokushoSofu2.Text = "不要"
        '
        'lblShinkokushoSofu1
        '
        appShinkokushoSofu1.TextVAlignAsString = "Middle"
        Me.lblShinkokushoSofu1.Appearance = appShinkokushoSofu1
        Me.lblShinkokushoSofu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokushoSofu1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoSofu1.Location = New System.Drawing.Point(6, 0)
        Me.lblShinkokushoSofu1.Name = "lblShinkokushoSofu1"
        Me.lblShinkokushoSofu1.Size = New System.Drawing.Size(24, 23)
        Me.lblShinkokushoSofu1.TabIndex = 1413
        Me.lblShinkokushoSofu1.Text = "要"
        '
        'optShinkokushoSofuKbn0
        '
        Me.optShinkokushoSofuKbn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optShinkokushoSofuKbn0.Location = New System.Drawing.Point(103, 0)
        Me.optShinkokushoSofuKbn0.Name = "optShinkokushoSofuKbn0"
        Me.optShinkokushoSofuKbn0.Size = New System.Drawing.Size(16, 23)
        Me.optShinkokushoSofuKbn0.TabIndex = 1
        Me.optShinkokushoSofuKbn0.UseVisualStyleBackColor = False
        '
        'optShinkokushoSofuKbn1
        '
        Me.optShinkokushoSofuKbn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optShinkokushoSofuKbn1.Checked = True
        Me.optShinkokushoSofuKbn1.Location = New System.Drawing.Point(41, 0)
        Me.optShinkokushoSofuKbn1.Name = "optShinkokushoSofuKbn1"
        Me.optShinkokushoSofuKbn1.Size = New System.Drawing.Size(16, 23)
        Me.optShinkokushoSofuKbn1.TabIndex = 0
        Me.optShinkokushoSofuKbn1.TabStop = True
        Me.optShinkokushoSofuKbn1.UseVisualStyleBackColor = False
        '
        'lblSofuYohiKbn
        '
        appSofuYohiKbn.TextVAlignAsString = "Middle"
        Me.lblSofuYohiKbn.Appearance = appSofuYohiKbn
        Me.lblSofuYohiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSofuYohiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSofuYohiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSofuYohiKbn.Location = New System.Drawing.Point(625, 56)
        Me.lblSofuYohiKbn.Name = "lblSofuYohiKbn"
        Me.lblSofuYohiKbn.Size = New System.Drawing.Size(194, 28)
        Me.lblSofuYohiKbn.TabIndex = 1407
        '
        'pnlYokunenSofu
        '
        Me.pnlYokunenSofu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlYokunenSofu.LineType = JalnorexLine.LineTypes.DashDot
        Me.pnlYokunenSofu.LineWidth = 2
        Me.pnlYokunenSofu.Location = New System.Drawing.Point(623, 54)
        Me.pnlYokunenSofu.Name = "pnlYokunenSofu"
        Me.pnlYokunenSofu.Size = New System.Drawing.Size(198, 31)
        Me.pnlYokunenSofu.TabIndex = 1406
        Me.pnlYokunenSofu.TabStop = False
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 859
        Me.uclFixGuide.TabStop = False
        '
        'frmShz8PerShinkokushoKani
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz8PerShinkokushoKani"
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
        CType(Me.txtKazeiUriagekei, System.ComponentModel.ISupportInitialize).EndInit()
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
