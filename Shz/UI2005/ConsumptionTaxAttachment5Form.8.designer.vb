Partial Class frmShz6ShuFuhyo5
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()

        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShz6ShuFuhyo5))
        '
        'lblKomokuBango34
        '
        Me.lblKomokuBango34.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango34.TabIndex = 1795
        Me.lblKomokuBango34.Text = "34"
        '
        'lblKomokuBango23
        '
        appearance28.TextHAlignAsString = "Center"
        appearance28.TextVAlignAsString = "Middle"
        Me.lblKomokuBango23.Appearance = appearance28
        Me.lblKomokuBango23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango23.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango23.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango23.Location = New System.Drawing.Point(534, 669)
        Me.lblKomokuBango23.Name = "lblKomokuBango23"
        Me.lblKomokuBango23.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango23.TabIndex = 110
        Me.lblKomokuBango23.Text = "23"
        '
        'pnlTableHeader
        '
        Me.pnlTableHeader.Controls.Add(Me.lblKingaku)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine1)
        Me.pnlTableHeader.Controls.Add(Me.lblKomoku)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine35)
        Me.pnlTableHeader.Location = New System.Drawing.Point(16, 34)
        Me.pnlTableHeader.Name = "pnlTableHeader"
        Me.pnlTableHeader.Size = New System.Drawing.Size(757, 42)
        Me.pnlTableHeader.TabIndex = 1
        '
        'lblKingaku
        '
        appearance29.BorderColor = System.Drawing.Color.Black
        appearance29.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = appearance29
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.JustifyPaddingLeft = 30
        Me.lblKingaku.JustifyPaddingRight = 30
        Me.lblKingaku.Location = New System.Drawing.Point(535, 1)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(202, 40)
        Me.lblKingaku.TabIndex = 1
        Me.lblKingaku.Text = "金額"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.Location = New System.Drawing.Point(40, -150)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(41, 118)
        Me.JalnorexLine1.TabIndex = 594
        Me.JalnorexLine1.TabStop = False
        '
        'lblKomoku
        '
        appearance30.BorderColor = System.Drawing.Color.Black
        appearance30.TextVAlignAsString = "Middle"
        Me.lblKomoku.Appearance = appearance30
        Me.lblKomoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku.JustifyFull = True
        Me.lblKomoku.JustifyPaddingLeft = 100
        Me.lblKomoku.JustifyPaddingRight = 100
        Me.lblKomoku.Location = New System.Drawing.Point(1, 1)
        Me.lblKomoku.Name = "lblKomoku"
        Me.lblKomoku.Size = New System.Drawing.Size(535, 40)
        Me.lblKomoku.TabIndex = 0
        Me.lblKomoku.Text = "項目"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.LineWidth = 2
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(738, 42)
        Me.JalnorexLine35.TabIndex = 534
        Me.JalnorexLine35.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(336, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "付表５　控除対象仕入税額の計算表"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 858
        Me.uclFixGuide.TabStop = False
        '
        'frmShz6ShuFuhyo5
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlTableBody)
        Me.Controls.Add(Me.pnlTableHeader)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz6ShuFuhyo5"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlTableHeader, 0)
        Me.Controls.SetChildIndex(Me.pnlTableBody, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlTableBody.ResumeLayout(False)
        CType(Me.txtFhyo5Sanshutsu36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Shouhizei19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5UriageRate12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5KazeiUriage12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Shouhizei18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Shouhizei15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Shouhizei14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Shouhizei16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu37Select, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Kingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu21MinashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireritsu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5UriageRate11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5UriageRate10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5UriageRate9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5UriageRate8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5UriageRate7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5KazeiUriage7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5KazeiUriage8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5KazeiUriage9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5KazeiUriage10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5KazeiUriage11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Shouhizei17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Kingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5KazeiUriage6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Shouhizei13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Kingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Kingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Kingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTableHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
