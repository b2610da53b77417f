Partial Class frmShz10PerT05x03x
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(179, 75)
        Me.JalnorexLine57.TabIndex = 2014
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SingleBottom
        Me.JalnorexLine58.Location = New System.Drawing.Point(752, 353)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(178, 76)
        Me.JalnorexLine58.TabIndex = 2015
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SingleBottom
        Me.JalnorexLine59.Location = New System.Drawing.Point(752, 429)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(178, 75)
        Me.JalnorexLine59.TabIndex = 2016
        Me.JalnorexLine59.TabStop = False
        '
        'lblCaution1x2
        '
        Appearance1.TextVAlignAsString = "Top"
        Me.lblCaution1x2.Appearance = Appearance1
        Me.lblCaution1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblCaution1x2.Location = New System.Drawing.Point(7, 832)
        Me.lblCaution1x2.Name = "lblCaution1x2"
        Me.lblCaution1x2.Size = New System.Drawing.Size(923, 21)
        Me.lblCaution1x2.TabIndex = 2043
        Me.lblCaution1x2.Text = "　　　 の裏面の留意事項等の3を参照する。"
        '
        'lblCaution1x1
        '
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblCaution1x1.Appearance = Appearance2
        Me.lblCaution1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblCaution1x1.Location = New System.Drawing.Point(7, 806)
        Me.lblCaution1x1.Name = "lblCaution1x1"
        Me.lblCaution1x1.Size = New System.Drawing.Size(923, 21)
        Me.lblCaution1x1.TabIndex = 2042
        Me.lblCaution1x1.Text = "(※1)　値引き、割戻し、割引きなど仕入対価の返還等の金額がある場合には、課税仕入れ等の税額の計算表〔小売等軽減売上割合を使用する課税期間用〕"
        '
        'lblTitle5
        '
        Me.lblTitle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle5.JustifyFull = True
        Me.lblTitle5.Location = New System.Drawing.Point(246, 34)
        Me.lblTitle5.Name = "lblTitle5"
        Me.lblTitle5.Size = New System.Drawing.Size(209, 21)
        Me.lblTitle5.TabIndex = 876
        Me.lblTitle5.Text = "使用する課税期間用"
        '
        'lblTitle4
        '
        Me.lblTitle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle4.JustifyFull = True
        Me.lblTitle4.Location = New System.Drawing.Point(246, 17)
        Me.lblTitle4.Name = "lblTitle4"
        Me.lblTitle4.Size = New System.Drawing.Size(209, 21)
        Me.lblTitle4.TabIndex = 875
        Me.lblTitle4.Text = "小売等軽減売上割合を"
        '
        'lblTitle2
        '
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle2.Location = New System.Drawing.Point(4, 27)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(224, 22)
        Me.lblTitle2.TabIndex = 873
        Me.lblTitle2.Text = "課税仕入れ等の税額の計算表"
        '
        'lblTitle1
        '
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(4, 5)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(137, 22)
        Me.lblTitle1.TabIndex = 872
        Me.lblTitle1.Text = "第５－(３)号様式"
        '
        'lblTitle3
        '
        Me.lblTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblTitle3.JustifyFull = True
        Me.lblTitle3.Location = New System.Drawing.Point(217, 24)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.Size = New System.Drawing.Size(264, 22)
        Me.lblTitle3.TabIndex = 874
        Me.lblTitle3.Text = "〔〕"
        '
        'lblShiireKbn
        '
        Me.lblShiireKbn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Top"
        Me.lblShiireKbn.Appearance = Appearance3
        Me.lblShiireKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4Thick
        Me.lblShiireKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiireKbn.Location = New System.Drawing.Point(728, 27)
        Me.lblShiireKbn.Name = "lblShiireKbn"
        Me.lblShiireKbn.Size = New System.Drawing.Size(100, 22)
        Me.lblShiireKbn.TabIndex = 877
        Me.lblShiireKbn.Text = "仕入区分用"
        '
        'frmShz10PerT05x03x
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.lblShiireKbn)
        Me.Controls.Add(Me.lblTitle5)
        Me.Controls.Add(Me.lblTitle4)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.lblTitle3)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz10PerT05x03x"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.lblTitle3, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.lblTitle4, 0)
        Me.Controls.SetChildIndex(Me.lblTitle5, 0)
        Me.Controls.SetChildIndex(Me.lblShiireKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlInput4.ResumeLayout(False)
        CType(Me.txtKingaku19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBase.ResumeLayout(False)
        Me.pnlInput3.ResumeLayout(False)
        CType(Me.txtKingaku14_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku12_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku12_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku13_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku16_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku16_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku15_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku15_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku11_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku11_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput1.ResumeLayout(False)
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput2.ResumeLayout(False)
        CType(Me.txtKazeiUriageRate3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageRate3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku8_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku8_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku7_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku7_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku6_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku6_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku1_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
