Partial Class frmShzVR051ShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim appUcbKingaku As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appUclJustificationMode As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR051ShinkokushoKani))
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine21.TabIndex = 1337
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomDouble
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
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomDouble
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
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomDouble
        Me.JalnorexLine35.Location = New System.Drawing.Point(208, 282)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLine35.TabIndex = 1342
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomDouble
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(408, 750)
        Me.JalnorexLine22.TabIndex = 0
        Me.JalnorexLine22.TabStop = False
        '
        'pnlLeft2
        '
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine104)
        Me.pnlLeft2.Controls.Add(Me.lblIppanKingaku26No)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine77)
        Me.pnlLeft2.Controls.Add(Me.txtKaniKingaku26)
        Me.pnlLeft2.Controls.Add(Me.lblKaniKingaku26x1)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine23)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine24)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine66)
        Me.pnlLeft2.Location = New System.Drawing.Point(8, 1299)
        Me.pnlLeft2.Name = "pnlLeft2"
        Me.pnlLeft2.Size = New System.Drawing.Size(415, 40)
        Me.pnlLeft2.TabIndex = 8
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightSingle
        Me.JalnorexLine104.Location = New System.Drawing.Point(383, 5)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(1, 30)
        Me.JalnorexLine104.TabIndex = 1833
        Me.JalnorexLine104.TabStop = False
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
        Me.JalnorexLine77.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomDouble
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
        Me.txtKaniKingaku26.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKaniKingaku26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku26.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku26.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku26.Location = New System.Drawing.Point(216, 9)
        Me.txtKaniKingaku26.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku26.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku26.Name = "txtKaniKingaku26"
        Me.txtKaniKingaku26.ReadOnly = True
        Me.txtKaniKingaku26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaniKingaku26.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku26.TabIndex = 0
        Me.txtKaniKingaku26.Value = Nothing
        '
        'lblKaniKingaku26x1
        '
        appUcbKingaku.BorderColor = System.Drawing.Color.Black
        appUcbKingaku.TextHAlignAsString = "Center"
        appUcbKingaku.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku26x1.Appearance = appUcbKingaku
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
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomDouble
        Me.JalnorexLine23.Location = New System.Drawing.Point(208, 4)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(201, 31)
        Me.JalnorexLine23.TabIndex = 1242
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomDouble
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
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomDouble
        Me.JalnorexLine66.Location = New System.Drawing.Point(184, 4)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(25, 30)
        Me.JalnorexLine66.TabIndex = 1338
        Me.JalnorexLine66.TabStop = False
        '
        'lblTitle2
        '
        Me.lblTitle2.BackColor = System.Drawing.Color.LightGray
        Me.lblTitle2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTitle2.IsEllipse = True
        Me.lblTitle2.Location = New System.Drawing.Point(795, 6)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(22, 22)
        Me.lblTitle2.TabIndex = 1821
        Me.lblTitle2.TabStop = False
        Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblTitle3
        '
        appUclJustificationMode.TextVAlignAsString = "Middle"
        Me.lblTitle3.Appearance = appUclJustificationMode
        Me.lblTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle3.Location = New System.Drawing.Point(796, 8)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.Size = New System.Drawing.Size(20, 20)
        Me.lblTitle3.TabIndex = 862
        Me.lblTitle3.Text = "簡"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 861
        Me.uclFixGuide.TabStop = False
        '
        'frmShzVR051ShinkokushoKani
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzVR051ShinkokushoKani"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlTsuchiKiboKbn.ResumeLayout(False)
        CType(Me.chkTsuchiKiboKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZeirishiOin.ResumeLayout(False)
        Me.pnlZeirishiOin.PerformLayout()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRangaiLower.ResumeLayout(False)
        CType(Me.txtRangaiLower2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiLower1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZeirishiho.ResumeLayout(False)
        CType(Me.txtZeirishiho33Jo2Kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeirishiho30JoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZeimushoShoriran.ResumeLayout(False)
        Me.pnlRangaiUpper.ResumeLayout(False)
        CType(Me.txtRangaiUpper2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiUpper1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNozeiInfo.ResumeLayout(False)
        Me.pnlNozeiInfo.PerformLayout()
        CType(Me.txtNozeichiYubin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiAddressFurigana1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiAddressFurigana2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNozeichiAddressInyoMoto.ResumeLayout(False)
        CType(Me.txtNozeichiAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaFrigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYagoFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeimuShochoName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNengappi.ResumeLayout(False)
        Me.pnlNengappi.PerformLayout()
        CType(Me.cboShinkokushoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRight.ResumeLayout(False)
        Me.pnlRight.PerformLayout()
        CType(Me.chkNiwaritokureiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKozaDoiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKojiShinkoKijun.ResumeLayout(False)
        CType(Me.chkKojiShinkoKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKojiShinkoKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTokurei.ResumeLayout(False)
        CType(Me.chkTokureiYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTokureiMuko, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGenkinShugi.ResumeLayout(False)
        CType(Me.chkGenkinShugiYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGenkinShugiMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokinNo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNobebaraiKijun.ResumeLayout(False)
        CType(Me.chkNobebaraiKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNobebaraiKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokinNo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKappuKijun.ResumeLayout(False)
        CType(Me.chkKappuKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKappuKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage6Rate, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtKazeiUriage5Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage4Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage3Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage2Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage1Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTokureitekiyoMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTokureitekiyoYuko, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeft1.ResumeLayout(False)
        CType(Me.txtKaniKingaku15, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtKaniKingaku13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaniKingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeft2.ResumeLayout(False)
        CType(Me.txtKaniKingaku26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
