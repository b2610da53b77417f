Partial Class frmShzV272KazeiUriage
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance224 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance226 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance227 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance228 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance230 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance231 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'lblKazeiUriageKingaku6_No
        '
        Me.lblKazeiUriageKingaku6_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku6_No.Location = New System.Drawing.Point(568, 246)
        Me.lblKazeiUriageKingaku6_No.Name = "lblKazeiUriageKingaku6_No"
        Me.lblKazeiUriageKingaku6_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku6_No.TabIndex = 30
        Me.lblKazeiUriageKingaku6_No.Text = "⑥"
        '
        'lblKazeiUriageKingaku7_No
        '
        Appearance223.TextHAlignAsString = "Center"
        Appearance223.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku7_No.Appearance = Appearance223
        Me.lblKazeiUriageKingaku7_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku7_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageKingaku7_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku7_No.Location = New System.Drawing.Point(568, 295)
        Me.lblKazeiUriageKingaku7_No.Name = "lblKazeiUriageKingaku7_No"
        Me.lblKazeiUriageKingaku7_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku7_No.TabIndex = 29
        Me.lblKazeiUriageKingaku7_No.Text = "⑦"
        '
        'lblKazeiUriageKingaku8_No
        '
        Appearance224.TextHAlignAsString = "Center"
        Appearance224.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku8_No.Appearance = Appearance224
        Me.lblKazeiUriageKingaku8_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku8_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageKingaku8_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku8_No.Location = New System.Drawing.Point(568, 344)
        Me.lblKazeiUriageKingaku8_No.Name = "lblKazeiUriageKingaku8_No"
        Me.lblKazeiUriageKingaku8_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku8_No.TabIndex = 28
        Me.lblKazeiUriageKingaku8_No.Text = "⑧"
        '
        'lblKazeiUriageKingaku9_No
        '
        Appearance225.TextHAlignAsString = "Center"
        Appearance225.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku9_No.Appearance = Appearance225
        Me.lblKazeiUriageKingaku9_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku9_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageKingaku9_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku9_No.Location = New System.Drawing.Point(568, 393)
        Me.lblKazeiUriageKingaku9_No.Name = "lblKazeiUriageKingaku9_No"
        Me.lblKazeiUriageKingaku9_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku9_No.TabIndex = 38
        Me.lblKazeiUriageKingaku9_No.Text = "⑨"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Right
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 295)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(59, 148)
        Me.JalnorexLine1.TabIndex = 13
        Me.JalnorexLine1.TabStop = False
        '
        'lblKazeiUriageKingaku11
        '
        Appearance226.TextHAlignAsString = "Center"
        Appearance226.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku11.Appearance = Appearance226
        Me.lblKazeiUriageKingaku11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku11.JustifyFull = True
        Me.lblKazeiUriageKingaku11.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku11.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku11.Location = New System.Drawing.Point(58, 492)
        Me.lblKazeiUriageKingaku11.Name = "lblKazeiUriageKingaku11"
        Me.lblKazeiUriageKingaku11.Size = New System.Drawing.Size(511, 50)
        Me.lblKazeiUriageKingaku11.TabIndex = 15
        Me.lblKazeiUriageKingaku11.Text = "⑩のうち、課税売上げにならないもの"
        '
        'lblKazeiUriageKingaku10_No
        '
        Appearance227.TextHAlignAsString = "Center"
        Appearance227.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku10_No.Appearance = Appearance227
        Me.lblKazeiUriageKingaku10_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku10_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageKingaku10_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku10_No.Location = New System.Drawing.Point(568, 442)
        Me.lblKazeiUriageKingaku10_No.Name = "lblKazeiUriageKingaku10_No"
        Me.lblKazeiUriageKingaku10_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku10_No.TabIndex = 37
        Me.lblKazeiUriageKingaku10_No.Text = "⑩"
        '
        'lblKazeiUriageKingaku10
        '
        Appearance228.TextHAlignAsString = "Center"
        Appearance228.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku10.Appearance = Appearance228
        Me.lblKazeiUriageKingaku10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku10.JustifyFull = True
        Me.lblKazeiUriageKingaku10.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku10.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku10.Location = New System.Drawing.Point(58, 443)
        Me.lblKazeiUriageKingaku10.Name = "lblKazeiUriageKingaku10"
        Me.lblKazeiUriageKingaku10.Size = New System.Drawing.Size(511, 50)
        Me.lblKazeiUriageKingaku10.TabIndex = 14
        Me.lblKazeiUriageKingaku10.Text = "損益計算書の収入金額"
        '
        'lblKazeiUriageKingaku1_1
        '
        Appearance229.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku1_1.Appearance = Appearance229
        Me.lblKazeiUriageKingaku1_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku1_1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku1_1.JustifyFull = True
        Me.lblKazeiUriageKingaku1_1.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku1_1.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku1_1.Location = New System.Drawing.Point(58, 7)
        Me.lblKazeiUriageKingaku1_1.Name = "lblKazeiUriageKingaku1_1"
        Me.lblKazeiUriageKingaku1_1.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku1_1.TabIndex = 3
        Me.lblKazeiUriageKingaku1_1.Text = "損益計算書の売上（収入）金額"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Right
        Me.JalnorexLine22.Location = New System.Drawing.Point(58, 0)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(511, 51)
        Me.JalnorexLine22.TabIndex = 63
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Both
        Me.JalnorexLine31.LineWidth = 2
        Me.JalnorexLine31.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(2, 30)
        Me.JalnorexLine31.TabIndex = 553
        Me.JalnorexLine31.TabStop = False
        '
        'lblKomoku
        '
        Appearance230.TextHAlignAsString = "Center"
        Appearance230.TextVAlignAsString = "Middle"
        Me.lblKomoku.Appearance = Appearance230
        Me.lblKomoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku.JustifyPaddingLeft = 50
        Me.lblKomoku.JustifyPaddingRight = 50
        Me.lblKomoku.Location = New System.Drawing.Point(0, 4)
        Me.lblKomoku.Name = "lblKomoku"
        Me.lblKomoku.Size = New System.Drawing.Size(568, 27)
        Me.lblKomoku.TabIndex = 0
        Me.lblKomoku.Text = "項                              目"
        '
        'lblKingaku
        '
        Appearance231.TextHAlignAsString = "Center"
        Appearance231.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = Appearance231
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.JustifyPaddingLeft = 50
        Me.lblKingaku.JustifyPaddingRight = 50
        Me.lblKingaku.Location = New System.Drawing.Point(569, 4)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(208, 27)
        Me.lblKingaku.TabIndex = 43
        Me.lblKingaku.Text = "金額"
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.JalnorexLine46)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine40)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine37)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine31)
        Me.pnlHeader.Controls.Add(Me.lblKomoku)
        Me.pnlHeader.Controls.Add(Me.lblKingaku)
        Me.pnlHeader.Location = New System.Drawing.Point(24, 39)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(777, 32)
        Me.pnlHeader.TabIndex = 62
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Both
        Me.JalnorexLine46.Location = New System.Drawing.Point(568, 1)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 30)
        Me.JalnorexLine46.TabIndex = 555
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Both
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(775, 1)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(2, 30)
        Me.JalnorexLine40.TabIndex = 555
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal_Top
        Me.JalnorexLine37.LineWidth = 2
        Me.JalnorexLine37.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(777, 2)
        Me.JalnorexLine37.TabIndex = 554
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal_Top
        Me.JalnorexLine58.LineWidth = 2
        Me.JalnorexLine58.Location = New System.Drawing.Point(25, 69)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine58.TabIndex = 532
        Me.JalnorexLine58.TabStop = False
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 860
        Me.uclFixGuide.TabStop = False
        '
        'frmShzV272KazeiUriage
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.JalnorexLine58)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzV272KazeiUriage"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.pnlBody, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine58, 0)
        Me.pnlBody.ResumeLayout(False)
        CType(Me.txtKazeiUriageShotokuName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKariuke.ResumeLayout(False)
        CType(Me.txtKazeiUriageKariuke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage16Zeikomi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
