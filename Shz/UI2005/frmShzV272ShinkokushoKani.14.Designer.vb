Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Infragistics.Win.Misc
Imports Infragistics.Win
Partial Public Class frmShzV272ShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'lblKaniKingaku26x1
        '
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
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 861
        Me.uclFixGuide.TabStop = False
        '
        'frmShzV272ShinkokushoKani
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzV272ShinkokushoKani"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlZeirishiOin.ResumeLayout(False)
        Me.pnlZeirishiOin.PerformLayout()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNozeichiAddressInyoMoto.ResumeLayout(False)
        CType(Me.txtNozeichiAddress2, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.ResumeLayout(False)

    End Sub


End Class
