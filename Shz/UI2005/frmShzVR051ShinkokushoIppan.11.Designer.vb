Partial Class frmShzVR051ShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''コード エディターを使用してこのメソッドの内容を変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblKappuKijun2
        '
        Me.lblKappuKijun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKappuKijun2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKappuKijun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKappuKijun2.Location = New System.Drawing.Point(216, 3)
        Me.lblKappuKijun2.Name = "lblKappuKijun2"
        Me.lblKappuKijun2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKappuKijun2.Size = New System.Drawing.Size(134, 30)
        Me.lblKappuKijun2.TabIndex = 1220
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VBottom
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(379, 672)
        Me.JalnorexLine32.TabIndex = 85
        Me.JalnorexLine32.TabStop = False
        '
        'pnlLeft2
        '
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine94)
        Me.pnlLeft2.Controls.Add(Me.lblIppanKingaku26No)
        Me.pnlLeft2.Controls.Add(Me.txtIppanKingaku26)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine48)
        Me.pnlLeft2.Controls.Add(Me.lblIppanKingaku26x1)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine23)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine24)
        Me.pnlLeft2.Location = New System.Drawing.Point(8, 1301)
        Me.pnlLeft2.Name = "pnlLeft2"
        Me.pnlLeft2.Size = New System.Drawing.Size(415, 39)
        Me.pnlLeft2.TabIndex = 7
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VRight
        Me.JalnorexLine94.Location = New System.Drawing.Point(383, 4)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(1, 30)
        Me.JalnorexLine94.TabIndex = 1832
        Me.JalnorexLine94.TabStop = False
        '
        'lblIppanKingaku26No
        '
        Me.lblIppanKingaku26No.BackColor = System.Drawing.Color.LightGray
        Me.lblIppanKingaku26No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku26No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku26No.IsEllipse = True
        Me.lblIppanKingaku26No.Location = New System.Drawing.Point(190, 13)
        Me.lblIppanKingaku26No.Name = "lblIppanKingaku26No"
        Me.lblIppanKingaku26No.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku26No.TabIndex = 1336
        Me.lblIppanKingaku26No.TabStop = False
        Me.lblIppanKingaku26No.Text = "26"
        Me.lblIppanKingaku26No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtIppanKingaku26
        '
        Me.txtIppanKingaku26.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku26.ClearAction = GrapeCity.Win.Input.ClearAction.EditingBlank
        Me.txtIppanKingaku26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.WhenEditing, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku26.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku26.Location = New System.Drawing.Point(216, 9)
        Me.txtIppanKingaku26.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku26.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku26.Name = "txtIppanKingaku26"
        Me.txtIppanKingaku26.ReadOnly = True
        Me.txtIppanKingaku26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementSection, GrapeCity.Win.Input.KeyActions.DecrementSection, GrapeCity.Win.Input.KeyActions.DoubleSection, GrapeCity.Win.Input.KeyActions.HalveSection, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku26.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku26.Spin = New GrapeCity.Win.Input.Spin(1, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.WhenEditing, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku26.TabIndex = 0
        Me.txtIppanKingaku26.Value = Nothing
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VBottom
        Me.JalnorexLine48.Location = New System.Drawing.Point(184, 4)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine48.TabIndex = 1338
        Me.JalnorexLine48.TabStop = False
        '
        'lblIppanKingaku26x1
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku26x1.Appearance = Appearance3
        Me.lblIppanKingaku26x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku26x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku26x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku26x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku26x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku26x1.Location = New System.Drawing.Point(5, 4)
        Me.lblIppanKingaku26x1.Name = "lblIppanKingaku26x1"
        Me.lblIppanKingaku26x1.Size = New System.Drawing.Size(180, 31)
        Me.lblIppanKingaku26x1.TabIndex = 1238
        Me.lblIppanKingaku26x1.Text = "消費税及び地方消費税の　合計(納付又は還付)税額"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VBottom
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
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VBottom
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(408, 35)
        Me.JalnorexLine24.TabIndex = 0
        Me.JalnorexLine24.TabStop = False
        '
        'Me
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "frmShzVR051ShinkokushoIppan"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlTsuchiKiboKbn.ResumeLayout(False)
        CType(Me.chkTsuchiKiboKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZeirishiho.ResumeLayout(False)
        CType(Me.txtZeirishiho33Jo2Kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeirishiho30JoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZeirishiOin.ResumeLayout(False)
        Me.pnlZeirishiOin.PerformLayout()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZeimushoShoriran.ResumeLayout(False)
        Me.pnlRangaiUpper.ResumeLayout(False)
        CType(Me.txtRangaiUpper2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiUpper1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRangaiLower.ResumeLayout(False)
        CType(Me.txtRangaiLower2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRangaiLower1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNozeiInfo.ResumeLayout(False)
        Me.pnlNozeiInfo.PerformLayout()
        CType(Me.txtYago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYagoFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiYubin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiAddressFurigana2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiAddressFurigana1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaFrigana, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNozeichiAddressInyoMoto.ResumeLayout(False)
        CType(Me.txtNozeichiAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeimuShochoName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNengappi.ResumeLayout(False)
        Me.pnlNengappi.PerformLayout()
        CType(Me.cboShinkokushoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeft1.ResumeLayout(False)
        CType(Me.txtIppanKingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIppanKingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRight.ResumeLayout(False)
        CType(Me.txtYubinkyokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKozaDoiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKojoZeigaku.ResumeLayout(False)
        Me.pnlTokurei.ResumeLayout(False)
        CType(Me.chkTokureiYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTokureiMuko, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlkGenkinShugi.ResumeLayout(False)
        CType(Me.chkGenkinShugiYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGenkinShugiMuko, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKojiShinkoKijun.ResumeLayout(False)
        CType(Me.chkKojiShinkoKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKojiShinkoKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNobebaraiKijun.ResumeLayout(False)
        CType(Me.chkNobebaraiKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNobebaraiKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijunkikanKazeiuriage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKappuKijun.ResumeLayout(False)
        CType(Me.chkKappuKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKappuKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBankName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboYokinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokinNo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokinNo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKozaBango, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShitenKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShitenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBankKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeft2.ResumeLayout(False)
        CType(Me.txtIppanKingaku26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
