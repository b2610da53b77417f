Partial Class frmShz8PerKazeiUriage
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは、Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKazeiUriageKingaku10No
        '
        appearance51.TextHAlignAsString = "Center"
        appearance51.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku10No.Appearance = appearance51
        Me.lblKazeiUriageKingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku10No.Location = New System.Drawing.Point(562, 457)
        Me.lblKazeiUriageKingaku10No.Name = "lblKazeiUriageKingaku10No"
        Me.lblKazeiUriageKingaku10No.Size = New System.Drawing.Size(20, 41)
        Me.lblKazeiUriageKingaku10No.TabIndex = 18
        Me.lblKazeiUriageKingaku10No.Text = "⑩"
        '
        'lblKazeiUriageKingaku6No
        '
        appearance53.TextHAlignAsString = "Center"
        appearance53.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku6No.Appearance = appearance53
        Me.lblKazeiUriageKingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku6No.Location = New System.Drawing.Point(562, 285)
        Me.lblKazeiUriageKingaku6No.Name = "lblKazeiUriageKingaku6No"
        Me.lblKazeiUriageKingaku6No.Size = New System.Drawing.Size(20, 41)
        Me.lblKazeiUriageKingaku6No.TabIndex = 18
        Me.lblKazeiUriageKingaku6No.Text = "⑥"
        '
        'lblKazeiUriageKingaku3No
        '
        appearance55.TextHAlignAsString = "Center"
        appearance55.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku3No.Appearance = appearance55
        Me.lblKazeiUriageKingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku3No.Location = New System.Drawing.Point(562, 155)
        Me.lblKazeiUriageKingaku3No.Name = "lblKazeiUriageKingaku3No"
        Me.lblKazeiUriageKingaku3No.Size = New System.Drawing.Size(20, 41)
        Me.lblKazeiUriageKingaku3No.TabIndex = 25
        Me.lblKazeiUriageKingaku3No.Text = "③"
        '
        'lblKazeiUriageKingaku9No
        '
        appearance58.TextHAlignAsString = "Center"
        appearance58.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku9No.Appearance = appearance58
        Me.lblKazeiUriageKingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku9No.Location = New System.Drawing.Point(562, 414)
        Me.lblKazeiUriageKingaku9No.Name = "lblKazeiUriageKingaku9No"
        Me.lblKazeiUriageKingaku9No.Size = New System.Drawing.Size(20, 41)
        Me.lblKazeiUriageKingaku9No.TabIndex = 11
        Me.lblKazeiUriageKingaku9No.Text = "⑨"
        '
        'lblKazeiUriageKingaku5No
        '
        appearance60.TextHAlignAsString = "Center"
        appearance60.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku5No.Appearance = appearance60
        Me.lblKazeiUriageKingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku5No.Location = New System.Drawing.Point(562, 242)
        Me.lblKazeiUriageKingaku5No.Name = "lblKazeiUriageKingaku5No"
        Me.lblKazeiUriageKingaku5No.Size = New System.Drawing.Size(20, 41)
        Me.lblKazeiUriageKingaku5No.TabIndex = 11
        Me.lblKazeiUriageKingaku5No.Text = "⑤"
        '
        'lblKazeiUriageKingaku2No
        '
        appearance93.TextHAlignAsString = "Center"
        appearance93.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku2No.Appearance = appearance93
        Me.lblKazeiUriageKingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku2No.Location = New System.Drawing.Point(562, 113)
        Me.lblKazeiUriageKingaku2No.Name = "lblKazeiUriageKingaku2No"
        Me.lblKazeiUriageKingaku2No.Size = New System.Drawing.Size(20, 41)
        Me.lblKazeiUriageKingaku2No.TabIndex = 18
        Me.lblKazeiUriageKingaku2No.Text = "②"
        '
        'lblKazeiUriageKingaku1No
        '
        appearance61.TextHAlignAsString = "Center"
        appearance61.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku1No.Appearance = appearance61
        Me.lblKazeiUriageKingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku1No.Location = New System.Drawing.Point(562, 71)
        Me.lblKazeiUriageKingaku1No.Name = "lblKazeiUriageKingaku1No"
        Me.lblKazeiUriageKingaku1No.Size = New System.Drawing.Size(20, 41)
        Me.lblKazeiUriageKingaku1No.TabIndex = 11
        Me.lblKazeiUriageKingaku1No.Text = "①"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(560, 65)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 860)
        Me.JalnorexLine11.TabIndex = 65
        Me.JalnorexLine11.TabStop = False
        '
        'lblHeaderKingakuC1
        '
        appearance62.TextHAlignAsString = "Center"
        appearance62.TextVAlignAsString = "Bottom"
        Me.lblHeaderKingakuC1.Appearance = appearance62
        Me.lblHeaderKingakuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingakuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingakuC1.Location = New System.Drawing.Point(905, 27)
        Me.lblHeaderKingakuC1.Name = "lblHeaderKingakuC1"
        Me.lblHeaderKingakuC1.Size = New System.Drawing.Size(157, 20)
        Me.lblHeaderKingakuC1.TabIndex = 5
        Me.lblHeaderKingakuC1.Text = "うち税率6.3％"
        '
        'lblHeaderKingakuB1
        '
        appearance73.TextHAlignAsString = "Center"
        appearance73.TextVAlignAsString = "Bottom"
        Me.lblHeaderKingakuB1.Appearance = appearance73
        Me.lblHeaderKingakuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingakuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingakuB1.Location = New System.Drawing.Point(745, 25)
        Me.lblHeaderKingakuB1.Name = "lblHeaderKingakuB1"
        Me.lblHeaderKingakuB1.Size = New System.Drawing.Size(157, 20)
        Me.lblHeaderKingakuB1.TabIndex = 3
        Me.lblHeaderKingakuB1.Text = "うち税率４％"
        '
        'lblHeaderKomoku
        ' 
        appearance100.TextHAlignAsString = "Center"
        appearance100.TextVAlignAsString = "Middle"
        Me.lblHeaderKomoku.Appearance = appearance100
        Me.lblHeaderKomoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKomoku.JustifyFull = True
        Me.lblHeaderKomoku.JustifyPaddingLeft = 150
        Me.lblHeaderKomoku.JustifyPaddingRight = 150
        Me.lblHeaderKomoku.Location = New System.Drawing.Point(2, 2)
        Me.lblHeaderKomoku.Name = "lblHeaderKomoku"
        Me.lblHeaderKomoku.Size = New System.Drawing.Size(549, 62)
        Me.lblHeaderKomoku.TabIndex = 0
        Me.lblHeaderKomoku.Text = "項目"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(1065, 2)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 923)
        Me.JalnorexLine4.TabIndex = 11
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 925)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1067, 2)
        Me.JalnorexLine3.TabIndex = 38
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1067, 2)
        Me.JalnorexLine2.TabIndex = 3
        Me.JalnorexLine2.TabStop = False
        '
        'gpbKazeiUriageZeiTekiyoKbn
        '
        Me.gpbKazeiUriageZeiTekiyoKbn.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.RectangularSolid
        Me.gpbKazeiUriageZeiTekiyoKbn.Controls.Add(Me.lblKazeiUriageZeiTekiyoKbn)
        Me.gpbKazeiUriageZeiTekiyoKbn.Controls.Add(Me.optKazeiUriageZeiTekiyoKbn0)
        Me.gpbKazeiUriageZeiTekiyoKbn.Controls.Add(Me.optKazeiUriageZeiTekiyoKbn1)
        Me.gpbKazeiUriageZeiTekiyoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance101.ForeColor = System.Drawing.Color.Blue
        Me.gpbKazeiUriageZeiTekiyoKbn.HeaderAppearance = appearance101
        Me.gpbKazeiUriageZeiTekiyoKbn.Location = New System.Drawing.Point(474, 26)
        Me.gpbKazeiUriageZeiTekiyoKbn.Name = "gpbKazeiUriageZeiTekiyoKbn"
        Me.gpbKazeiUriageZeiTekiyoKbn.Size = New System.Drawing.Size(361, 29)
        Me.gpbKazeiUriageZeiTekiyoKbn.TabIndex = 3
        '
        'lblKazeiUriageZeiTekiyoKbn
        '
        appearance102.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageZeiTekiyoKbn.Appearance = appearance102
        Me.lblKazeiUriageZeiTekiyoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageZeiTekiyoKbn.Location = New System.Drawing.Point(6, 6)
        Me.lblKazeiUriageZeiTekiyoKbn.Name = "lblKazeiUriageZeiTekiyoKbn"
        Me.lblKazeiUriageZeiTekiyoKbn.Size = New System.Drawing.Size(149, 20)
        Me.lblKazeiUriageZeiTekiyoKbn.TabIndex = 0
        Me.lblKazeiUriageZeiTekiyoKbn.Text = "税率適用分入力設定："
        '
        'optKazeiUriageZeiTekiyoKbn0
        '
        Me.optKazeiUriageZeiTekiyoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKazeiUriageZeiTekiyoKbn0.Location = New System.Drawing.Point(161, 5)
        Me.optKazeiUriageZeiTekiyoKbn0.Name = "optKazeiUriageZeiTekiyoKbn0"
        Me.optKazeiUriageZeiTekiyoKbn0.Size = New System.Drawing.Size(94, 20)
        Me.optKazeiUriageZeiTekiyoKbn0.TabIndex = 1
        Me.optKazeiUriageZeiTekiyoKbn0.Text = "４％適用分"
        '
        'optKazeiUriageZeiTekiyoKbn1
        '
        Me.optKazeiUriageZeiTekiyoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKazeiUriageZeiTekiyoKbn1.Location = New System.Drawing.Point(261, 5)
        Me.optKazeiUriageZeiTekiyoKbn1.Name = "optKazeiUriageZeiTekiyoKbn1"
        Me.optKazeiUriageZeiTekiyoKbn1.Size = New System.Drawing.Size(98, 20)
        Me.optKazeiUriageZeiTekiyoKbn1.TabIndex = 2
        Me.optKazeiUriageZeiTekiyoKbn1.Text = "6.3％適用分"
        '
        'frmShz8PerKazeiUriage
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.gpbKazeiUriageZeiTekiyoKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz8PerKazeiUriage"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKazeiUriageZeiTekiyoKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlBase.ResumeLayout(False)
        Me.pnlInput1.ResumeLayout(False)
        CType(Me.txtKazeiUriageShotokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku13B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageZeikomi15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageZeikomi14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKazeiUriageKariuke15.ResumeLayout(False)
        CType(Me.txtKazeiUriageKariuke15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKazeiUriageKariuke14.ResumeLayout(False)
        CType(Me.txtKazeiUriageKariuke14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku6C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKazeiUriageZeiTekiyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKazeiUriageZeiTekiyoKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
