Partial Public Class frmShz8PerFuhyo5
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblKomokuBango5.Location = New System.Drawing.Point(511, 156)
        Me.lblKomokuBango5.Name = "lblKomokuBango5"
        Me.lblKomokuBango5.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango5.TabIndex = 19
        Me.lblKomokuBango5.Text = "⑤"
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vBlack
        Me.JalnorexLine8.Location = New System.Drawing.Point(535, 156)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(202, 40)
        Me.JalnorexLine8.TabIndex = 20
        Me.JalnorexLine8.TabStop = False
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKomokuBango4.Appearance = Appearance5
        Me.lblKomokuBango4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango4.Location = New System.Drawing.Point(511, 117)
        Me.lblKomokuBango4.Name = "lblKomokuBango4"
        Me.lblKomokuBango4.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango4.TabIndex = 14
        Me.lblKomokuBango4.Text = "④"
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKomokuBango3.Appearance = Appearance6
        Me.lblKomokuBango3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango3.Location = New System.Drawing.Point(511, 78)
        Me.lblKomokuBango3.Name = "lblKomokuBango3"
        Me.lblKomokuBango3.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango3.TabIndex = 10
        Me.lblKomokuBango3.Text = "③"
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKomokuBango2.Appearance = Appearance2
        Me.lblKomokuBango2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango2.Location = New System.Drawing.Point(511, 39)
        Me.lblKomokuBango2.Name = "lblKomokuBango2"
        Me.lblKomokuBango2.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango2.TabIndex = 6
        Me.lblKomokuBango2.Text = "②"
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vBlack
        Me.JalnorexLine7.Location = New System.Drawing.Point(535, 117)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(202, 40)
        Me.JalnorexLine7.TabIndex = 15
        Me.JalnorexLine7.TabStop = False
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vBlack
        Me.JalnorexLine5.Location = New System.Drawing.Point(535, 78)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(202, 40)
        Me.JalnorexLine5.TabIndex = 11
        Me.JalnorexLine5.TabStop = False
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vBlack
        Me.JalnorexLine4.Location = New System.Drawing.Point(535, 39)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(202, 40)
        Me.JalnorexLine4.TabIndex = 7
        Me.JalnorexLine4.TabStop = False
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFhyo5Kingaku2.Appearance = Appearance3
        Me.lblFhyo5Kingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Kingaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Kingaku2.JustifyFull = True
        Me.lblFhyo5Kingaku2.JustifyPaddingLeft = 15
        Me.lblFhyo5Kingaku2.JustifyPaddingRight = 10
        Me.lblFhyo5Kingaku2.Location = New System.Drawing.Point(0, 39)
        Me.lblFhyo5Kingaku2.Name = "lblFhyo5Kingaku2"
        Me.lblFhyo5Kingaku2.Size = New System.Drawing.Size(512, 40)
        Me.lblFhyo5Kingaku2.TabIndex = 5
        Me.lblFhyo5Kingaku2.Text = "貸倒回収に係る消費税額（申告書③欄の金額）"
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKomokuBango1.Appearance = Appearance4
        Me.lblKomokuBango1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango1.Location = New System.Drawing.Point(511, -1)
        Me.lblKomokuBango1.Name = "lblKomokuBango1"
        Me.lblKomokuBango1.Size = New System.Drawing.Size(25, 41)
        Me.lblKomokuBango1.TabIndex = 2
        Me.lblKomokuBango1.Text = "①"
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vBlack
        Me.JalnorexLine6.Location = New System.Drawing.Point(535, -1)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(202, 41)
        Me.JalnorexLine6.TabIndex = 3
        Me.JalnorexLine6.TabStop = False
        Appearance25.BorderColor = System.Drawing.Color.Black
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblKomokuBango25.Appearance = Appearance25
        Me.lblKomokuBango25.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango25.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango25.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango25.Location = New System.Drawing.Point(534, 730)
        Me.lblKomokuBango25.Name = "lblKomokuBango25"
        Me.lblKomokuBango25.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango25.TabIndex = 114
        Me.lblKomokuBango25.Text = "25"
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vBlack
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 195)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(536, 720)
        Me.JalnorexLine12.TabIndex = 36
        Me.JalnorexLine12.TabStop = False
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vBlack
        Me.JalnorexLine45.Location = New System.Drawing.Point(414, 273)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(122, 40)
        Me.JalnorexLine45.TabIndex = 608
        Me.JalnorexLine45.TabStop = False
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vBlack
        Me.JalnorexLine38.Location = New System.Drawing.Point(238, 234)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine38.TabIndex = 601
        Me.JalnorexLine38.TabStop = False
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vBlack
        Me.JalnorexLine2.Location = New System.Drawing.Point(24, 195)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(25, 274)
        Me.JalnorexLine2.TabIndex = 594
        Me.JalnorexLine2.TabStop = False
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblFhyo5Kingaku4.Appearance = Appearance26
        Me.lblFhyo5Kingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Kingaku4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Kingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Kingaku4.JustifyFull = True
        Me.lblFhyo5Kingaku4.JustifyPaddingLeft = 15
        Me.lblFhyo5Kingaku4.JustifyPaddingRight = 10
        Me.lblFhyo5Kingaku4.Location = New System.Drawing.Point(0, 117)
        Me.lblFhyo5Kingaku4.Name = "lblFhyo5Kingaku4"
        Me.lblFhyo5Kingaku4.Size = New System.Drawing.Size(512, 40)
        Me.lblFhyo5Kingaku4.TabIndex = 13
        Me.lblFhyo5Kingaku4.Text = "控除対象仕入税額計算の基礎となる消費税額（①＋②－③）"
        Appearance23.BorderColor = System.Drawing.Color.Black
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKomokuBango29x1.Appearance = Appearance23
        Me.lblKomokuBango29x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango29x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango29x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango29x1.Location = New System.Drawing.Point(534, 846)
        Me.lblKomokuBango29x1.Name = "lblKomokuBango29x1"
        Me.lblKomokuBango29x1.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango29x1.TabIndex = 649
        Me.lblKomokuBango29x1.Text = "29"
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 858
        Me.uclFixGuide.TabStop = False
        ' 
        ' frmShz8PerFuhyo5
        ' 
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlTableBody)
        Me.Controls.Add(Me.pnlTableHeader)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz8PerFuhyo5"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlTableHeader, 0)
        Me.Controls.SetChildIndex(Me.pnlTableBody, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlTableHeader.ResumeLayout(False)
        Me.pnlTableBody.ResumeLayout(False)
        CType(Me.txtFhyo5Shouhizei17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Shouhizei14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Shouhizei13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Shouhizei15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu30Select, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Kingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu19MinashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtFhyo5Shouhizei16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Sanshutsu18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Kingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5KazeiUriage6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Shouhizei12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Kingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Kingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5Kingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
