Partial Class frmShzVR060KazeiJigyo
    Inherits frmShz8PerTreePageBase

    '## メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '## Windows フォーム デザイナーを使用して変更できます。
    '## コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        'lblInput1Cx1
        Me.lblInput1Cx1.Size = New System.Drawing.Size(142, 26)
        Me.lblInput1Cx1.TabIndex = 923
        Me.lblInput1Cx1.Text = "課税取引金額"
        '
        'lblInput1Bx3
        '
        appearance65.TextHAlignAsString = "Center"
        appearance65.TextVAlignAsString = "Bottom"
        Me.lblInput1Bx3.Appearance = appearance65
        Me.lblInput1Bx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Bx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Bx3.Location = New System.Drawing.Point(317, 53)
        Me.lblInput1Bx3.Name = "lblInput1Bx3"
        Me.lblInput1Bx3.Size = New System.Drawing.Size(141, 17)
        Me.lblInput1Bx3.TabIndex = 918
        Me.lblInput1Bx3.Text = "Ｂ"
        '
        'lblYenD
        '
        appearance73.TextHAlignAsString = "Center"
        appearance73.TextVAlignAsString = "Middle"
        Me.lblYenD.Appearance = appearance73
        Me.lblYenD.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenD.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenD.Location = New System.Drawing.Point(728, 74)
        Me.lblYenD.Name = "lblYenD"
        Me.lblYenD.Size = New System.Drawing.Size(16, 15)
        Me.lblYenD.TabIndex = 914
        Me.lblYenD.Text = "円"
        '
        'lblYenC
        '
        appearance72.TextHAlignAsString = "Center"
        appearance72.TextVAlignAsString = "Middle"
        Me.lblYenC.Appearance = appearance72
        Me.lblYenC.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenC.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenC.Location = New System.Drawing.Point(585, 74)
        Me.lblYenC.Name = "lblYenC"
        Me.lblYenC.Size = New System.Drawing.Size(16, 15)
        Me.lblYenC.TabIndex = 913
        Me.lblYenC.Text = "円"
        '
        'lblYenB
        '
        appearance63.TextHAlignAsString = "Center"
        appearance63.TextVAlignAsString = "Middle"
        Me.lblYenB.Appearance = appearance63
        Me.lblYenB.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenB.Location = New System.Drawing.Point(442, 74)
        Me.lblYenB.Name = "lblYenB"
        Me.lblYenB.Size = New System.Drawing.Size(16, 15)
        Me.lblYenB.TabIndex = 912
        Me.lblYenB.Text = "円"
        '
        'JalnorexLine188
        '
        Me.JalnorexLine188.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalDouble
        Me.JalnorexLine188.LineWidth = 2
        Me.JalnorexLine188.Location = New System.Drawing.Point(0, 71)
        Me.JalnorexLine188.Name = "JalnorexLine188"
        Me.JalnorexLine188.Size = New System.Drawing.Size(1176, 2)
        Me.JalnorexLine188.TabIndex = 0
        Me.JalnorexLine188.TabStop = False
        '
        'lblYenA
        '
        appearance64.TextHAlignAsString = "Center"
        appearance64.TextVAlignAsString = "Middle"
        Me.lblYenA.Appearance = appearance64
        Me.lblYenA.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenA.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenA.Location = New System.Drawing.Point(298, 74)
        Me.lblYenA.Name = "lblYenA"
        Me.lblYenA.Size = New System.Drawing.Size(16, 15)
        Me.lblYenA.TabIndex = 911
        Me.lblYenA.Text = "円"
        '
        'lblJigyoKazei1x2
        '
        appearance68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance68.TextHAlignAsString = "Center"
        appearance68.TextVAlignAsString = "Top"
        Me.lblJigyoKazei1x2.Appearance = appearance68
        Me.lblJigyoKazei1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei1x2.JustifyFull = True
        Me.lblJigyoKazei1x2.JustifyPaddingLeft = 15
        Me.lblJigyoKazei1x2.JustifyPaddingRight = 15
        Me.lblJigyoKazei1x2.Location = New System.Drawing.Point(2, 93)
        Me.lblJigyoKazei1x2.Name = "lblJigyoKazei1x2"
        Me.lblJigyoKazei1x2.Size = New System.Drawing.Size(149, 20)
        Me.lblJigyoKazei1x2.TabIndex = 909
        Me.lblJigyoKazei1x2.Text = "（雑収入を含む）"
        '
        'JalnorexLine191
        '
        Me.JalnorexLine191.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalSingle
        Me.JalnorexLine191.Location = New System.Drawing.Point(603, 10)
        Me.JalnorexLine191.Name = "JalnorexLine191"
        Me.JalnorexLine191.Size = New System.Drawing.Size(1, 105)
        Me.JalnorexLine191.TabIndex = 903
        Me.JalnorexLine191.TabStop = False
        '
        'lblJigyoKazei1x3
        '
        appearance70.TextHAlignAsString = "Center"
        appearance70.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei1x3.Appearance = appearance70
        Me.lblJigyoKazei1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei1x3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei1x3.Location = New System.Drawing.Point(152, 73)
        Me.lblJigyoKazei1x3.Name = "lblJigyoKazei1x3"
        Me.lblJigyoKazei1x3.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei1x3.TabIndex = 73
        Me.lblJigyoKazei1x3.Text = "①"
        '
        'JalnorexLine197
        '
        Me.JalnorexLine197.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine197.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalSingle
        Me.JalnorexLine197.LineWidth = 2
        Me.JalnorexLine197.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine197.Name = "JalnorexLine197"
        Me.JalnorexLine197.Size = New System.Drawing.Size(2, 115)
        Me.JalnorexLine197.TabIndex = 69
        Me.JalnorexLine197.TabStop = False
        '
        'lblJigyoKazei1x1
        '
        appearance62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance62.TextHAlignAsString = "Center"
        appearance62.TextVAlignAsString = "Bottom"
        Me.lblJigyoKazei1x1.Appearance = appearance62
        Me.lblJigyoKazei1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei1x1.JustifyFull = True
        Me.lblJigyoKazei1x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei1x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei1x1.Location = New System.Drawing.Point(2, 73)
        Me.lblJigyoKazei1x1.Name = "lblJigyoKazei1x1"
        Me.lblJigyoKazei1x1.Size = New System.Drawing.Size(149, 20)
        Me.lblJigyoKazei1x1.TabIndex = 67
        Me.lblJigyoKazei1x1.Text = "売上（収入）金額"
        '
        'JalnorexLine198
        '
        Me.JalnorexLine198.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalSingle
        Me.JalnorexLine198.Location = New System.Drawing.Point(151, 73)
        Me.JalnorexLine198.Name = "JalnorexLine198"
        Me.JalnorexLine198.Size = New System.Drawing.Size(1, 42)
        Me.JalnorexLine198.TabIndex = 72
        Me.JalnorexLine198.TabStop = False
        '
        'JalnorexLine199
        '
        Me.JalnorexLine199.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalSingle
        Me.JalnorexLine199.Location = New System.Drawing.Point(173, 2)
        Me.JalnorexLine199.Name = "JalnorexLine199"
        Me.JalnorexLine199.Size = New System.Drawing.Size(1, 113)
        Me.JalnorexLine199.TabIndex = 74
        Me.JalnorexLine199.TabStop = False
        '
        'lblInput1Bx1
        '
        appearance69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance69.TextHAlignAsString = "Left"
        appearance69.TextVAlignAsString = "Middle"
        Me.lblInput1Bx1.Appearance = appearance69
        Me.lblInput1Bx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Bx1.Location = New System.Drawing.Point(315, 15)
        Me.lblInput1Bx1.Name = "lblInput1Bx1"
        Me.lblInput1Bx1.Size = New System.Drawing.Size(147, 19)
        Me.lblInput1Bx1.TabIndex = 919
        Me.lblInput1Bx1.Text = "Ａのうち課税取引に"
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine85.LineType = Framework.UI.JalnorexLine.LineTypes.Clear
        Me.JalnorexLine85.Location = New System.Drawing.Point(744, 11)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(144, 40)
        Me.JalnorexLine85.TabIndex = 1257
        Me.JalnorexLine85.TabStop = False
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.pnlInput1)
        Me.pnlMain.Controls.Add(Me.pnlInput2)
        Me.pnlMain.Location = New System.Drawing.Point(4, 64)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(842, 442)
        Me.pnlMain.TabIndex = 0
        '
        'frmShzVR060KazeiJigyo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblJigyoShotoku)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmShzVR060KazeiJigyo"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblJigyoShotoku, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlInput2.ResumeLayout(False)
        CType(Me.txtJigyoKazei34G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei32G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei21G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei20G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei19G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei17G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei16G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei3G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei14G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei13G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei12G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei11G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei10G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei9G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei8G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei31G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei30G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei29G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei28G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei27G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei26G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei25G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei34F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei34E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei34D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei34C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei34A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei32F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei31F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei30F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei29F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei28F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei27F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei26F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei25F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei23F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei21F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei20F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei19F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei17F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei16F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei14F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei13F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei12F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei11F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei10F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei9F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei8F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei3F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei33A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei32E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei32D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei32C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei32B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei32A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei31E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei31D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei31C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei31B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei31A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei30E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei30D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei30C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei30B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei30A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazeiName30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei29E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei29D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei29C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei29B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei29A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazeiName29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei28E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei28D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei28C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei28B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei28A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazeiName28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei27E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei27D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei27C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei27B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei27A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazeiName27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei26E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei26D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei26C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei26B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei26A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazeiName26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei25E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei25D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei25C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei25B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei25A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei24B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei24A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei23G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei23C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount23B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount23A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount22B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount22A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei21C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount21B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount21A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei20C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount20B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount20A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei19E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei19D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei19C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount19B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount19A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount18B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount18A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei17E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei17D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei17C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount17A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei16C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount16A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount15B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount15A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei14E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei14D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount14A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei13E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei13D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount13B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount13A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei12E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei12D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount12A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount11A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei10C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTaxAmount10A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei8C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazeiName25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput1.ResumeLayout(False)
        CType(Me.txtJigyoKazei1F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei1A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
