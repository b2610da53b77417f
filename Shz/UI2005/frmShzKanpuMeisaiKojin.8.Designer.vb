Imports System.ComponentModel

Partial Public Class frmShzKanpuMeisaiKojin
    Inherits frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim UltraLabel2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzKanpuMeisaiKojin))
        '
        'lblSiireKingaku1
        '
        Me.lblSiireKingaku1.Size = New System.Drawing.Size(197, 14)
        Me.lblSiireKingaku1.TabIndex = 6
        Me.lblSiireKingaku1.Text = "仕入金額"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine5.Location = New System.Drawing.Point(39, 220)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(197, 40)
        Me.JalnorexLine5.TabIndex = 5
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine4.Location = New System.Drawing.Point(39, 185)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(197, 40)
        Me.JalnorexLine4.TabIndex = 4
        Me.JalnorexLine4.TabStop = False
        '
        'lblHitsuyoKeihi1
        '
        UltraLabel2.TextHAlignAsString = "Center"
        UltraLabel2.TextVAlignAsString = "Middle"
        Me.lblHitsuyoKeihi1.Appearance = UltraLabel2
        Me.lblHitsuyoKeihi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHitsuyoKeihi1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHitsuyoKeihi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHitsuyoKeihi1.JustifyFull = True
        Me.lblHitsuyoKeihi1.JustifyPaddingLeft = 20
        Me.lblHitsuyoKeihi1.JustifyPaddingRight = 20
        Me.lblHitsuyoKeihi1.Location = New System.Drawing.Point(39, 146)
        Me.lblHitsuyoKeihi1.Name = "lblHitsuyoKeihi1"
        Me.lblHitsuyoKeihi1.Size = New System.Drawing.Size(197, 40)
        Me.lblHitsuyoKeihi1.TabIndex = 3
        Me.lblHitsuyoKeihi1.Text = "必要経費"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine3.Location = New System.Drawing.Point(39, 107)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(197, 40)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine81.LineWidth = 2
        Me.JalnorexLine81.Location = New System.Drawing.Point(7, 1317)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(657, 79)
        Me.JalnorexLine81.TabIndex = 129
        Me.JalnorexLine81.TabStop = False
        '
        'lblKamoku
        '
        UltraLabel1.TextHAlignAsString = "Center"
        UltraLabel1.TextVAlignAsString = "Middle"
        Me.lblKamoku.Appearance = UltraLabel1
        Me.lblKamoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKamoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.JustifyFull = True
        Me.lblKamoku.JustifyPaddingLeft = 80
        Me.lblKamoku.JustifyPaddingRight = 80
        Me.lblKamoku.Location = New System.Drawing.Point(8, 68)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New System.Drawing.Size(258, 40)
        Me.lblKamoku.TabIndex = 0
        Me.lblKamoku.Text = "区　　　　　分"
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine84.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine84.LineWidth = 2
        Me.JalnorexLine84.Location = New System.Drawing.Point(7, 67)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(824, 561)
        Me.JalnorexLine84.TabIndex = 132
        Me.JalnorexLine84.TabStop = False
        '
        'lblKazeiShiireTitle
        '
        Me.lblKazeiShiireTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireTitle.Location = New System.Drawing.Point(0, 3)
        Me.lblKazeiShiireTitle.Name = "lblKazeiShiireTitle"
        Me.lblKazeiShiireTitle.Size = New System.Drawing.Size(200, 16)
        Me.lblKazeiShiireTitle.TabIndex = 71
        Me.lblKazeiShiireTitle.Text = "３ 課税仕入れに係る事項"
        '
        'lblTani
        '
        Me.lblTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani.Location = New System.Drawing.Point(743, 12)
        Me.lblTani.Name = "lblTani"
        Me.lblTani.Size = New System.Drawing.Size(96, 18)
        Me.lblTani.TabIndex = 72
        Me.lblTani.Text = "単位：円"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 517)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(872, 75)
        Me.uclFixGuide.TabIndex = 73
        Me.uclFixGuide.TabStop = False
        '
        'frmShzKanpuMeisaiKojin
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.lblTani)
        Me.Controls.Add(Me.pnlTop)
        Me.Name = "frmShzKanpuMeisaiKojin"
        Me.Size = New System.Drawing.Size(872, 592)
        Me.Controls.SetChildIndex(Me.pnlTop, 0)
        Me.Controls.SetChildIndex(Me.lblTani, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlTop.ResumeLayout(False)
        CType(Me.cboShiireZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTanaShisanZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKoteiShisanZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
