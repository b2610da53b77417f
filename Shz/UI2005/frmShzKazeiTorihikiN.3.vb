Option Strict Off
Option Explicit On

Imports Infragistics.Win

Partial Public Class frmShzKazeiTorihikiN

    Inherits frmShzTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。
    '''このメソッドの内容を
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
		Dim Appearance1 As Appearance = New Appearance
		'JalnorexLine198
		JalnorexLine198.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		JalnorexLine198.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		JalnorexLine198.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical2D
		JalnorexLine198.LineWidth = 2
		Me.JalnorexLine198.Location = New System.Drawing.Point(711, 1)
		Me.JalnorexLine198.Name = "JalnorexLine198"
		Me.JalnorexLine198.Size = New System.Drawing.Size(2, 29)
		Me.JalnorexLine198.TabIndex = 1243
		Me.JalnorexLine198.TabStop = False
		'JalnorexLine188
		JalnorexLine188.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		JalnorexLine188.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		JalnorexLine188.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical2D
		JalnorexLine188.LineWidth = 2
		Me.JalnorexLine188.Location = New System.Drawing.Point(5, 1)
		Me.JalnorexLine188.Name = "JalnorexLine188"
		Me.JalnorexLine188.Size = New System.Drawing.Size(2, 30)
		Me.JalnorexLine188.TabIndex = 1242
		Me.JalnorexLine188.TabStop = False
		'JalnorexLine196
		JalnorexLine196.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		JalnorexLine196.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		JalnorexLine196.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal2D
		JalnorexLine196.LineWidth = 2
		Me.JalnorexLine196.Location = New System.Drawing.Point(6, 29)
		Me.JalnorexLine196.Name = "JalnorexLine196"
		Me.JalnorexLine196.Size = New System.Drawing.Size(707, 2)
		Me.JalnorexLine196.TabIndex = 1240
		Me.JalnorexLine196.TabStop = False
		'gpbKoteiGuide
		Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
		Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
		Me.gpbKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Appearance1.ForeColor = System.Drawing.Color.Blue
		Me.gpbKoteiGuide.HeaderAppearance = Appearance1
		Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
		Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
		Me.gpbKoteiGuide.Size = New System.Drawing.Size(714, 74)
		Me.gpbKoteiGuide.TabIndex = 555
		'lblKoteiGuide
		Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKoteiGuide.Location = New System.Drawing.Point(8, 8)
		Me.lblKoteiGuide.Name = "lblKoteiGuide"
		Me.lblKoteiGuide.Size = New System.Drawing.Size(712, 56)
		Me.lblKoteiGuide.TabIndex = 0
		'frmShzKazeiTorihikiN
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Controls.Add(Me.pnlKazeiTorihikiN)
		Me.Controls.Add(Me.JalnorexPanel1)
		Me.Controls.Add(Me.gpbKoteiGuide)
		Me.Controls.Add(Me.JalnorexPanel2)
		Me.Controls.Add(Me.lblNogyoSyotoku)
		Me.Controls.Add(Me.lblKazeiTorihikiN)
		Me.Name = "frmShzKazeiTorihikiN"
		Me.Size = New System.Drawing.Size(840, 595)
		Me.Controls.SetChildIndex(Me.lblKazeiTorihikiN, 0)
		Me.Controls.SetChildIndex(Me.lblNogyoSyotoku, 0)
		Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
		Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
		Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
		Me.Controls.SetChildIndex(Me.pnlKazeiTorihikiN, 0)
		Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
		Me.JalnorexPanel2.ResumeLayout(False)
		Me.pnlKazeiTorihikiN.ResumeLayout(False)
		Me.pnlKazeiTorihikiN.PerformLayout()
		CType(Me.txtDoryokukonetuhiB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtJigyoSyohiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKamokuName1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKamokuName2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKamokuName3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtMiSeijyukuKajyuShunyuC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKeihiTotalA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKajuGyumaIkuseihiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtNosanTanaIgaiKimatuA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtNosanTanaIgaiKishuA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKeihiSyokeiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKeihiSyokeiB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKeihiSyokeiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtZappiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtZappiB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtZappiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKamoku3C,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKamoku3B,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKamoku3A,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKamoku2C,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKamoku2B,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKamoku2A,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKamoku1C,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKamoku1B,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKamoku1A,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKasidaorekinB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKasidaorekinA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtTotikairyohiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtTotikairyohiB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtTotikairyohiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtTidaiTinsyakuryoC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtTidaiTinsyakuryoB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtTidaiTinsyakuryoA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtRisiWaribikiryoB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtRisiWaribikiryoA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKojinhiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKojinhiB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKojinhiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtNidukuriuntinTesuryoC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtNidukuriuntinTesuryoB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtNidukuriuntinTesuryoA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtGenkasyokyakuhiB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtGenkasyokyakuhiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtNogyoKyosaiKakekinB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtNogyoKyosaiKakekinA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtSagyoiryohiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtSagyoiryohiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtDoryokukonetuhiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtDoryokukonetuhiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtShuzenhiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtShuzenhiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtSyozairyohiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtSyozairyohiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtNoyakuEiseihiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtNoyakuEiseihiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtNoguhiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtNoguhiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtSiryohiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtSiryohiB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtSiryohiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtHiryohiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtHiryohiB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtHiryohiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtMototikuhiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtMototikuhiB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtMototikuhiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtShubyohiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtShubyohiB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtShubyohiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtSozeikokaC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtSozeikokaB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtSozeikokaA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtShunyuTotalA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtNosanTanaKimatsuA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtNosanTanaKishuA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtShunyuShoKeiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtShunyuShoKeiB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtShunyuShoKeiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtZatsushunyuB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtZatsushunyuA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtZatsushunyuC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtJigyoSyohiB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtJigyoSyohiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKajiSyohiC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKajiSyohiA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtHanbaiKingakuC,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtHanbaiKingakuB,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtHanbaiKingakuA,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtSasihikiKingakuA,System.ComponentModel.ISupportInitialize).EndInit
		Me.JalnorexPanel1.ResumeLayout(False)
		CType(Me.gpbKoteiGuide,System.ComponentModel.ISupportInitialize).EndInit
		Me.gpbKoteiGuide.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region

End Class
