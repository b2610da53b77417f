Imports Common.Data
Imports Common.UI
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Framework.UI
Partial Public Class frmShz10PerKazeiNogyo
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        JalnorexLine18.TabIndex = 934
        JalnorexLine18.TabStop = false
        JalnorexLine17.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(27, 418)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine17.TabIndex = 933
        Me.JalnorexLine17.TabStop = false
        JalnorexLine4.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(27, 336)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine4.TabIndex = 932
        Me.JalnorexLine4.TabStop = false
        JalnorexLine3.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(27, 254)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine3.TabIndex = 931
        Me.JalnorexLine3.TabStop = false
        JalnorexLine2.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(27, 172)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine2.TabIndex = 930
        Me.JalnorexLine2.TabStop = false
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.YenLabel5.Appearance = Appearance1
        YenLabel5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        YenLabel5.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel5.Location = New System.Drawing.Point(871, 93)
        Me.YenLabel5.Name = "YenLabel5"
        Me.YenLabel5.Size = New System.Drawing.Size(16, 15)
        Me.YenLabel5.TabIndex = 915
        YenLabel5.Text = "円"
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.YenLabel4.Appearance = Appearance2
        YenLabel4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        YenLabel4.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel4.Location = New System.Drawing.Point(728, 93)
        Me.YenLabel4.Name = "YenLabel4"
        Me.YenLabel4.Size = New System.Drawing.Size(16, 15)
        Me.YenLabel4.TabIndex = 914
        YenLabel4.Text = "円"
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.YenLabel3.Appearance = Appearance3
        YenLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        YenLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel3.Location = New System.Drawing.Point(585, 93)
        Me.YenLabel3.Name = "YenLabel3"
        Me.YenLabel3.Size = New System.Drawing.Size(16, 15)
        Me.YenLabel3.TabIndex = 913
        YenLabel3.Text = "円"
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.YenLabel2.Appearance = Appearance4
        YenLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        YenLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel2.Location = New System.Drawing.Point(442, 93)
        Me.YenLabel2.Name = "YenLabel2"
        Me.YenLabel2.Size = New System.Drawing.Size(16, 15)
        Me.YenLabel2.TabIndex = 912
        YenLabel2.Text = "円"
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.YenLabel1.Appearance = Appearance5
        YenLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        YenLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel1.Location = New System.Drawing.Point(298, 93)
        Me.YenLabel1.Name = "YenLabel1"
        Me.YenLabel1.Size = New System.Drawing.Size(16, 15)
        Me.YenLabel1.TabIndex = 911
        YenLabel1.Text = "円"
        JalnorexLine15.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(745, 10)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 1641)
        Me.JalnorexLine15.TabIndex = 904
        Me.JalnorexLine15.TabStop = false
        JalnorexLine14.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine14.Location = New System.Drawing.Point(603, 10)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 1641)
        Me.JalnorexLine14.TabIndex = 903
        Me.JalnorexLine14.TabStop = false
        JalnorexLine13.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(459, 2)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 1650)
        Me.JalnorexLine13.TabIndex = 902
        Me.JalnorexLine13.TabStop = false
        JalnorexLine12.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(27, 93)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 370)
        Me.JalnorexLine12.TabIndex = 899
        Me.JalnorexLine12.TabStop = false
        Me.lblshunyuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblshunyuKingaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblshunyuKingaku.IsVertical = true
        Me.lblshunyuKingaku.Location = New System.Drawing.Point(5, 94)
        Me.lblshunyuKingaku.Name = "lblshunyuKingaku"
        Me.lblshunyuKingaku.Size = New System.Drawing.Size(23, 363)
        Me.lblshunyuKingaku.TabIndex = 898
        lblshunyuKingaku.TabStop = false
        Me.lblshunyuKingaku.Text = "収　　　　入　　　　金　　　　額"
        Me.lblshunyuKingaku.TextAlign = System.Drawing.ContentAlignment.TopCenter
        JalnorexLine11.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(316, 2)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 1650)
        Me.JalnorexLine11.TabIndex = 76
        Me.JalnorexLine11.TabStop = false
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.AgriTax1x2Label.Appearance = Appearance6
        AgriTax1x2Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        AgriTax1x2Label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgriTax1x2Label.Location = New System.Drawing.Point(152, 92)
        Me.AgriTax1x2Label.Name = "AgriTax1x2Label"
        Me.AgriTax1x2Label.Size = New System.Drawing.Size(21, 40)
        Me.AgriTax1x2Label.TabIndex = 73
        AgriTax1x2Label.Text = "①"
        JalnorexLine8.LineType = JalnorexLine.LineTypes.Horizontal
        JalnorexLine8.LineWidth = 2
        Me.JalnorexLine8.Location = New System.Drawing.Point(2, 1650)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1032, 2)
        Me.JalnorexLine8.TabIndex = 71
        Me.JalnorexLine8.TabStop = false
        JalnorexLine7.LineType = JalnorexLine.LineTypes.Vertical
        JalnorexLine7.LineWidth = 2
        Me.JalnorexLine7.Location = New System.Drawing.Point(1032, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(2, 1651)
        Me.JalnorexLine7.TabIndex = 70
        Me.JalnorexLine7.TabStop = false
        JalnorexLine6.Dock = System.Windows.Forms.DockStyle.Left
        JalnorexLine6.LineType = JalnorexLine.LineTypes.Vertical
        JalnorexLine6.LineWidth = 2
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(2, 1652)
        Me.JalnorexLine6.TabIndex = 69
        Me.JalnorexLine6.TabStop = false
        JalnorexLine85.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine85.LineType = JalnorexLine.LineTypes.Cros
        Me.JalnorexLine85.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(1033, 1650)
        Me.JalnorexLine85.TabIndex = 67
        Me.JalnorexLine85.TabStop = false
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = Appearance7
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.JustifyFull = true
        Me.lblTitle2.Location = New System.Drawing.Point(22, 27)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(74, 21)
        Me.lblTitle2.TabIndex = 1352
        Me.lblTitle2.Text = "表イ―2"
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblNogyoShotoku.Appearance = Appearance8
        Me.lblNogyoShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoShotoku.Location = New System.Drawing.Point(4, 47)
        Me.lblNogyoShotoku.Name = "lblNogyoShotoku"
        Me.lblNogyoShotoku.Size = New System.Drawing.Size(129, 19)
        Me.lblNogyoShotoku.TabIndex = 1351
        Me.lblNogyoShotoku.Text = "（農業所得用）"
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = Appearance9
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(352, 28)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(145, 17)
        Me.lblTitle1.TabIndex = 1350
        Me.lblTitle1.Text = "課税取引金額計算表"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.lblNogyoShotoku)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmShz10PerKazeiNogyo"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.lblNogyoShotoku, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.pnlMain.ResumeLayout(false)
        CType(Me.txtNogyoKazei1A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei31F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei18F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei15F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei30F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei29F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei28F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei27F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei25F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei24F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei21F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei22F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei17F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei16F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei14F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei13F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei12F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei11F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei10F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei9F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei8F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei4F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiMiseiF,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AgriTax2JigyoFInput,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AgriTax2KajiFInput,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei3F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei1F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei34A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei33A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei32A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei31E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei31D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei31B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei31A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei18E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei18D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei17B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei15E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei15D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei10B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei6A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei4E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei4D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei4C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei4B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiMiseiE,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiMiseiD,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiMiseiC,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2JigyoE,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2JigyoD,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2JigyoC,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2JigyoB,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2JigyoA,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2KajiE,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2KajiD,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2KajiC,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei36A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei35A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei31C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei30E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei30D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei30C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei30B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei30A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei29E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei29D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei29C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei29B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei29A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiName29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei28E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei28D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei28C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei28B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei28A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiName28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei27E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei27D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei27C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei27B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei27A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiName27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei26B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei26A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei25E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei25D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei25C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei25B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei25A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei23B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei24A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei24E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei24D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei24C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei24B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei23A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei20B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei22A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei21E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei21D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei21C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei21B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei21A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei22E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei22D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei22C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei22B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei20A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei19B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei19A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei18C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei18A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei17E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei17D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei17C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei17A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei16E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei16D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei16C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei16A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei15C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei15A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei14E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei14D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei14C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei14A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei13E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei13D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei13C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei13A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei12E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei12D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei12C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei12B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei12A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei11E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei11D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei11C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei11B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei11A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei10E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei10D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei10C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei10A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei9E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei9D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei9C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei9B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei9A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei8E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei8D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei8C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei8B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei8A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei7A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei5A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei4A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei3E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei3D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei3C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei3B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei3A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei1E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei1D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei1C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei1B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AgriTax2KajiAInput,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

    End Sub

End Class
