Partial Public Class frmShzShinkokushoIppan
    Inherits frmShzTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。コード エディターを使用して内容を変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim Appearance681 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance682 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance683 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'pnlSofu
        '
        Me.pnlSofu.Location = New System.Drawing.Point(688, 58)
        Me.pnlSofu.Name = "pnlSofu"
        Me.pnlSofu.Size = New System.Drawing.Size(128, 24)
        Me.pnlSofu.TabIndex = 2
        '
        'lblSofuFuyo
        '
        Appearance681.TextVAlignAsString = "Middle"
        Me.lblSofuFuyo.Appearance = Appearance681
        Me.lblSofuFuyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSofuFuyo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSofuFuyo.Location = New System.Drawing.Point(68, 1)
        Me.lblSofuFuyo.Name = "lblSofuFuyo"
        Me.lblSofuFuyo.Size = New System.Drawing.Size(32, 23)
        Me.lblSofuFuyo.TabIndex = 1404
        Me.lblSofuFuyo.Text = "不要"
        '
        'lblSofuYo
        '
        Appearance682.TextVAlignAsString = "Middle"
        Me.lblSofuYo.Appearance = Appearance682
        Me.lblSofuYo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSofuYo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSofuYo.Location = New System.Drawing.Point(10, 0)
        Me.lblSofuYo.Name = "lblSofuYo"
        Me.lblSofuYo.Size = New System.Drawing.Size(20, 23)
        Me.lblSofuYo.TabIndex = 1403
        Me.lblSofuYo.Text = "要"
        '
        'optSofuFuyo
        '
        Me.optSofuFuyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optSofuFuyo.Location = New System.Drawing.Point(107, 0)
        Me.optSofuFuyo.Name = "optSofuFuyo"
        Me.optSofuFuyo.Size = New System.Drawing.Size(16, 24)
        Me.optSofuFuyo.TabIndex = 1
        Me.optSofuFuyo.UseVisualStyleBackColor = False
        '
        'optSofuYo
        '
        Me.optSofuYo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optSofuYo.Checked = True
        Me.optSofuYo.Location = New System.Drawing.Point(46, 0)
        Me.optSofuYo.Name = "optSofuYo"
        Me.optSofuYo.Size = New System.Drawing.Size(16, 24)
        Me.optSofuYo.TabIndex = 0
        Me.optSofuYo.TabStop = True
        Me.optSofuYo.UseVisualStyleBackColor = False
        '
        'lblSofuYohiKbn
        '
        Appearance683.TextVAlignAsString = "Middle"
        Me.lblSofuYohiKbn.Appearance = Appearance683
        Me.lblSofuYohiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSofuYohiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSofuYohiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSofuYohiKbn.Location = New System.Drawing.Point(625, 56)
        Me.lblSofuYohiKbn.Name = "lblSofuYohiKbn"
        Me.lblSofuYohiKbn.Size = New System.Drawing.Size(194, 28)
        Me.lblSofuYohiKbn.TabIndex = 1401
        '
        'JalnorexPanel12
        '
        Me.JalnorexPanel12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexPanel12.LineType = Framework.UI.JalnorexLine.LineTypes.左
        Me.JalnorexPanel12.LineWidth = 2
        Me.JalnorexPanel12.Location = New System.Drawing.Point(623, 54)
        Me.JalnorexPanel12.Name = "JalnorexPanel12"
        Me.JalnorexPanel12.Size = New System.Drawing.Size(198, 32)
        Me.JalnorexPanel12.TabIndex = 1396
        Me.JalnorexPanel12.TabStop = False
        '
        'frmShzShinkokushoIppan
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.JalnorexPanel9)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Name = "frmShzShinkokushoIppan"
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel9, 0)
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
        Me.JalnorexPanel2.ResumeLayout(False)
        Me.JalnorexPanel2.PerformLayout()
        CType(Me.cboSinkoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel3.ResumeLayout(False)
        CType(Me.txtSasihikinofuzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTyukannofuKanpuJotoWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSasihikizeigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuJotoWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSasihikinofuJotoWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTyukannofuJotoWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKikakuteiJotoWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanpugaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojofusokukanpuzeigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTyukannofukanpuzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTyukannofuzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSasihikizeigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeihyojungaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisanJoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiSisanJoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKikakuteizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojotaishoSirezeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojokadaityoseizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojofusokukanpuzeigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojozeigakuShokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasidaore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHenkanTaika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.JalnorexPanel4.ResumeLayout(False)
        CType(Me.txtSyohizeiGokei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel5.ResumeLayout(False)
        Me.pnlShin.ResumeLayout(False)
        Me.pnlKyu.ResumeLayout(False)
        CType(Me.cboYokin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTyokinKigoNo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTyokinKigoNo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKozaNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShohizeigakukeisanTokureiMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShohizeigakukeisanTokureiYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGenkinshugiKaikeiMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGenkinshugiKaikeiYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKojisinkoKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKojisinkoKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNobebaraiKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNobebaraiKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPersentFree2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPersentFree1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYubinkyoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKinyu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKinyu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKinyu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijunKikanKaeiUriagedaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPersentFreeKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3Persent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4Persent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPersentFreeKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3Persent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4Persent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKappuKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKappuKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel9.ResumeLayout(False)
        Me.JalnorexPanel6.ResumeLayout(False)
        CType(Me.txtSeiriCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYohi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShokan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel7.ResumeLayout(False)
        CType(Me.txtRangaiUpper2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiUpper1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel8.ResumeLayout(False)
        CType(Me.txtRangaiLower2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiLower1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSofu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
