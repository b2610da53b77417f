Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.Input

Partial Public Class frmShz8PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtRangaiUpper1
        '
        Me.txtRangaiUpper1.Location = New System.Drawing.Point(99, 6)
        Me.txtRangaiUpper1.MaxLength = 56
        Me.txtRangaiUpper1.Name = "txtRangaiUpper1"
        Me.txtRangaiUpper1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiUpper1.Size = New System.Drawing.Size(461, 21)
        Me.txtRangaiUpper1.TabIndex = 0
        '
        'lblRangaiUpper1
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblRangaiUpper1.Appearance = Appearance1
        Me.lblRangaiUpper1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRangaiUpper1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRangaiUpper1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRangaiUpper1.JustifyPaddingLeft = 10
        Me.lblRangaiUpper1.JustifyPaddingRight = 10
        Me.lblRangaiUpper1.Location = New System.Drawing.Point(5, 4)
        Me.lblRangaiUpper1.Name = "lblRangaiUpper1"
        Me.lblRangaiUpper1.Size = New System.Drawing.Size(91, 25)
        Me.lblRangaiUpper1.TabIndex = 1238
        Me.lblRangaiUpper1.Text = "欄外上上段"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalDoubleBottom
        Me.JalnorexLine52.Location = New System.Drawing.Point(95, 4)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(469, 25)
        Me.JalnorexLine52.TabIndex = 1242
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalDoubleBottom
        Me.JalnorexLine53.LineWidth = 2
        Me.JalnorexLine53.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(563, 53)
        Me.JalnorexLine53.TabIndex = 1339
        Me.JalnorexLine53.TabStop = False
        '
        'pnlRangaiLower
        '
        Me.pnlRangaiLower.Controls.Add(Me.txtRangaiLower2)
        Me.pnlRangaiLower.Controls.Add(Me.lblRangaiLower2)
        Me.pnlRangaiLower.Controls.Add(Me.JalnorexLine50)
        Me.pnlRangaiLower.Controls.Add(Me.txtRangaiLower1)
        Me.pnlRangaiLower.Controls.Add(Me.lblRangaiLower1)
        Me.pnlRangaiLower.Controls.Add(Me.JalnorexLine31)
        Me.pnlRangaiLower.Controls.Add(Me.JalnorexLine49)
        Me.pnlRangaiLower.Location = New System.Drawing.Point(8, 1289)
        Me.pnlRangaiLower.Name = "pnlRangaiLower"
        Me.pnlRangaiLower.Size = New System.Drawing.Size(496, 56)
        Me.pnlRangaiLower.TabIndex = 7
        '
        'txtRangaiLower2
        '
        Me.txtRangaiLower2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiLower2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiLower2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiLower2.Location = New System.Drawing.Point(323, 30)
        Me.txtRangaiLower2.MaxLength = 19
        Me.txtRangaiLower2.Name = "txtRangaiLower2"
        Me.txtRangaiLower2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiLower2.Size = New System.Drawing.Size(165, 21)
        Me.txtRangaiLower2.TabIndex = 1
        '
        'lblRangaiLower2
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblRangaiLower2.Appearance = Appearance2
        Me.lblRangaiLower2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRangaiLower2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRangaiLower2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRangaiLower2.JustifyPaddingLeft = 10
        Me.lblRangaiLower2.JustifyPaddingRight = 10
        Me.lblRangaiLower2.Location = New System.Drawing.Point(5, 28)
        Me.lblRangaiLower2.Name = "lblRangaiLower2"
        Me.lblRangaiLower2.Size = New System.Drawing.Size(91, 25)
        Me.lblRangaiLower2.TabIndex = 1244
        Me.lblRangaiLower2.Text = "欄外下下段"
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalDoubleBottom
        Me.JalnorexLine50.Location = New System.Drawing.Point(95, 28)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(397, 25)
        Me.JalnorexLine50.TabIndex = 1245
        Me.JalnorexLine50.TabStop = False
        '
        'txtRangaiLower1
        '
        Me.txtRangaiLower1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiLower1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiLower1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiLower1.Location = New System.Drawing.Point(99, 6)
        Me.txtRangaiLower1.MaxLength = 48
        Me.txtRangaiLower1.Name = "txtRangaiLower1"
        Me.txtRangaiLower1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiLower1.Size = New System.Drawing.Size(389, 21)
        Me.txtRangaiLower1.TabIndex = 0
        '
        'lblRangaiLower1
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblRangaiLower1.Appearance = Appearance3
        Me.lblRangaiLower1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRangaiLower1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRangaiLower1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRangaiLower1.JustifyPaddingLeft = 10
        Me.lblRangaiLower1.JustifyPaddingRight = 10
        Me.lblRangaiLower1.Location = New System.Drawing.Point(5, 4)
        Me.lblRangaiLower1.Name = "lblRangaiLower1"
        Me.lblRangaiLower1.Size = New System.Drawing.Size(91, 25)
        Me.lblRangaiLower1.TabIndex = 1238
        Me.lblRangaiLower1.Text = "欄外下上段"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalDoubleBottom
        Me.JalnorexLine31.Location = New System.Drawing.Point(95, 4)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(397, 25)
        Me.JalnorexLine31.TabIndex = 1242
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalDoubleBottom
        Me.JalnorexLine49.LineWidth = 2
        Me.JalnorexLine49.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(491, 53)
        Me.JalnorexLine49.TabIndex = 0
        Me.JalnorexLine49.TabStop = False
        '
        'lblYokunenSofu
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblYokunenSofu.Appearance = Appearance4
        Me.lblYokunenSofu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokunenSofu.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokunenSofu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokunenSofu.Location = New System.Drawing.Point(625, 56)
        Me.lblYokunenSofu.Name = "lblYokunenSofu"
        Me.lblYokunenSofu.Size = New System.Drawing.Size(68, 28)
        Me.lblYokunenSofu.TabIndex = 1402
        Me.lblYokunenSofu.Text = "翌 年 以 降送 付 不 要"
        '
        'pnlShinkokushoSofu
        '
        Me.pnlShinkokushoSofu.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlShinkokushoSofu.Controls.Add(Me.lblShinkokushoSofu2)
        Me.pnlShinkokushoSofu.Controls.Add(Me.lblShinkokushoSofu1)
        Me.pnlShinkokushoSofu.Controls.Add(Me.optShinkokushoSofuKbn0)
        Me.pnlShinkokushoSofu.Controls.Add(Me.optShinkokushoSofuKbn1)
        Me.pnlShinkokushoSofu.Location = New System.Drawing.Point(688, 58)
        Me.pnlShinkokushoSofu.Name = "pnlShinkokushoSofu"
        Me.pnlShinkokushoSofu.Size = New System.Drawing.Size(128, 24)
        Me.pnlShinkokushoSofu.TabIndex = 2
        '
        'lblShinkokushoSofu2
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShinkokushoSofu2.Appearance = Appearance5
        Me.lblShinkokushoSofu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokushoSofu2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoSofu2.Location = New System.Drawing.Point(68, 1)
        Me.lblShinkokushoSofu2.Name = "lblShinkokushoSofu2"
        Me.lblShinkokushoSofu2.Size = New System.Drawing.Size(32, 23)
        Me.lblShinkokushoSofu2.TabIndex = 1404
        Me.lblShinkokushoSofu2.Text = "不要"
        '
        'lblShinkokushoSofu1
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblShinkokushoSofu1.Appearance = Appearance6
        Me.lblShinkokushoSofu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokushoSofu1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoSofu1.Location = New System.Drawing.Point(10, 0)
        Me.lblShinkokushoSofu1.Name = "lblShinkokushoSofu1"
        Me.lblShinkokushoSofu1.Size = New System.Drawing.Size(20, 23)
        Me.lblShinkokushoSofu1.TabIndex = 1403
        Me.lblShinkokushoSofu1.Text = "要"
        '
        'optShinkokushoSofuKbn0
        '
        Me.optShinkokushoSofuKbn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optShinkokushoSofuKbn0.Location = New System.Drawing.Point(107, 0)
        Me.optShinkokushoSofuKbn0.Name = "optShinkokushoSofuKbn0"
        Me.optShinkokushoSofuKbn0.Size = New System.Drawing.Size(16, 24)
        Me.optShinkokushoSofuKbn0.TabIndex = 1
        Me.optShinkokushoSofuKbn0.UseVisualStyleBackColor = False
        '
        'optShinkokushoSofuKbn1
        '
        Me.optShinkokushoSofuKbn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optShinkokushoSofuKbn1.Checked = True
        Me.optShinkokushoSofuKbn1.Location = New System.Drawing.Point(46, 0)
        Me.optShinkokushoSofuKbn1.Name = "optShinkokushoSofuKbn1"
        Me.optShinkokushoSofuKbn1.Size = New System.Drawing.Size(16, 24)
        Me.optShinkokushoSofuKbn1.TabIndex = 0
        Me.optShinkokushoSofuKbn1.TabStop = True
        Me.optShinkokushoSofuKbn1.UseVisualStyleBackColor = False
        '
        'lblSofuYohiKbn
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSofuYohiKbn.Appearance = Appearance7
        Me.lblSofuYohiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSofuYohiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSofuYohiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSofuYohiKbn.Location = New System.Drawing.Point(625, 56)
        Me.lblSofuYohiKbn.Name = "lblSofuYohiKbn"
        Me.lblSofuYohiKbn.Size = New System.Drawing.Size(194, 28)
        Me.lblSofuYohiKbn.TabIndex = 1401
        '
        'pnlYokunenSofu
        '
        Me.pnlYokunenSofu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlYokunenSofu.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalDoubleBottom
        Me.pnlYokunenSofu.LineWidth = 2
        Me.pnlYokunenSofu.Location = New System.Drawing.Point(623, 54)
        Me.pnlYokunenSofu.Name = "pnlYokunenSofu"
        Me.pnlYokunenSofu.Size = New System.Drawing.Size(198, 32)
        Me.pnlYokunenSofu.TabIndex = 1396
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
        Me.uclFixGuide.TabIndex = 858
        Me.uclFixGuide.TabStop = False
        '
        'frmShz8PerShinkokushoIppan
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz8PerShinkokushoIppan"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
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
        Me.pnlLeft2.ResumeLayout(False)
        CType(Me.txtIppanKingaku26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRight.ResumeLayout(False)
        CType(Me.txtKijunkikanKazeiuriage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoShohizei6_3PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoShohizei4PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizei63PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHyojun63PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizei4PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHyojun4PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizei3PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHyojun3PKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoShohizeiBlankKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeiBlankKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHyojunBlankKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoShohizeiBlankKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHyojunBlankKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBankName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboYokinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokinNo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokinNo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKozaBango, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTokureiMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTokureiYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGenkinShugiMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGenkinShugiYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKojiShinkoKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKojiShinkoKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNobebaraiKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNobebaraiKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYubinkyokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShitenKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShitenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBankKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKappuKijunMuko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKappuKijunYuko, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.pnlShinkokushoSofu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
