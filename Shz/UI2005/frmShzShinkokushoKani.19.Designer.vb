Partial Public Class frmShzShinkokushoKani
    Inherits Shz.UI2005.frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.optSofuFuyo.Location = New System.Drawing.Point(103, 0)
        Me.optSofuFuyo.Name = "optSofuFuyo"
        Me.optSofuFuyo.Size = New System.Drawing.Size(16, 23)
        Me.optSofuFuyo.TabIndex = 1
        Me.optSofuFuyo.UseVisualStyleBackColor = False
        Me.optSofuYo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optSofuYo.Checked = True
        Me.optSofuYo.Location = New System.Drawing.Point(41, 0)
        Me.optSofuYo.Name = "optSofuYo"
        Me.optSofuYo.Size = New System.Drawing.Size(16, 23)
        Me.optSofuYo.TabIndex = 0
        Me.optSofuYo.TabStop = True
        Me.optSofuYo.UseVisualStyleBackColor = False
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblSofuYohiKbn.Appearance = Appearance8
        Me.lblSofuYohiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSofuYohiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSofuYohiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSofuYohiKbn.Location = New System.Drawing.Point(625, 56)
        Me.lblSofuYohiKbn.Name = "lblSofuYohiKbn"
        Me.lblSofuYohiKbn.Size = New System.Drawing.Size(194, 28)
        Me.lblSofuYohiKbn.TabIndex = 1407
        Me.JalnorexPanel12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexPanel12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OuterBox_NoShadow
        Me.JalnorexPanel12.LineWidth = 2
        Me.JalnorexPanel12.Location = New System.Drawing.Point(623, 54)
        Me.JalnorexPanel12.Name = "JalnorexPanel12"
        Me.JalnorexPanel12.Size = New System.Drawing.Size(198, 31)
        Me.JalnorexPanel12.TabIndex = 1406
        Me.JalnorexPanel12.TabStop = False
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Me.gpbKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance2
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 89
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.Location = New System.Drawing.Point(8, 8)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(712, 56)
        Me.lblKoteiGuide.TabIndex = 0
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.JalnorexPanel11)
        Me.Name = "frmShzShinkokushoKani"
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel11, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.JalnorexPanel11.ResumeLayout(False)
        Me.JalnorexPanel7.ResumeLayout(False)
        CType(Me.txtSeiriCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYohi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShokan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel5.ResumeLayout(False)
        CType(Me.txtRangaiUpper2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiUpper1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel6.ResumeLayout(False)
        CType(Me.txtRangaiLower2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiLower1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.JalnorexPanel1.PerformLayout()
        CType(Me.txtTelNo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNozeichiAddressInyoMoto.ResumeLayout(False)
        CType(Me.txtNozeiti2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeiriTantoSimei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoSimei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoSimeiFrigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMeisho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMeishoFrigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeiti1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeimusyotyoName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNengappi.ResumeLayout(False)
        Me.pnlNengappi.PerformLayout()
        CType(Me.cboSinkoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel4.ResumeLayout(False)
        Me.JalnorexPanel4.PerformLayout()
        CType(Me.txtKozaNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboYokin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYubinkyoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTyokinKigoNo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTyokinKigoNo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShohizeigakukeisanTokureiMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShohizeigakukeisanTokureiYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGenkinshugiKaikeiMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGenkinshugiKaikeiYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKojisinkoKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKojisinkoKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNobebaraiKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNobebaraiKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt5shuWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt5shuUriage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4shuWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4shuUriage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3shuWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3shuUriage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2shuWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2shuUriage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1shuWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1shuUriage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPersentFree2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPersentFree1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKinyu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKinyu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKinyu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPersentFreeKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3Persent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4Persent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPersentFreeKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3Persent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4Persent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKappuKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKappuKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTokureikeisanMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTokureikeisanYuko, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel2.ResumeLayout(False)
        CType(Me.txtHenkanTaika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTyukannofuKanpuJotoWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSasihikizeigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuJotoWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSasihikinofuJotoWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSasihikinofuzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijunkikanUriagedaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTyukannofuJotoWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTyukannofukanpuzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTyukannozeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSasihikizeigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeihyojungaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKikakuteiJotoWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanpugaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojofusokukanpuzeigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeikikanUriagedaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKikakuteizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojotaishoSirezeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojokadaityoseizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojofusokukanpuzeigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojozeigakuShokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasidaore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel3.ResumeLayout(False)
        CType(Me.txtShohizeiGokei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSofu.ResumeLayout(False)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
