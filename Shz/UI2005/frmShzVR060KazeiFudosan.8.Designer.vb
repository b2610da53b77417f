Partial Class frmShzVR060KazeiFudosan
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance463 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance472 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance464 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance465 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance466 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance467 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance468 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine92.Location = New System.Drawing.Point(27, 153)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(1150, 1)
        Me.JalnorexLine92.TabIndex = 930
        Me.JalnorexLine92.TabStop = False
        '
        'lblYenE
        '
        Appearance463.TextHAlignAsString = "Center"
        Appearance463.TextVAlignAsString = "Middle"
        Me.lblYenE.Appearance = Appearance463
        Me.lblYenE.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenE.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenE.Location = New System.Drawing.Point(871, 74)
        Me.lblYenE.Name = "lblYenE"
        Me.lblYenE.Size = New System.Drawing.Size(16, 15)
        Me.lblYenE.TabIndex = 915
        Me.lblYenE.Text = "円"
        '
        'lblYenD
        '
        Appearance472.TextHAlignAsString = "Center"
        Appearance472.TextVAlignAsString = "Middle"
        Me.lblYenD.Appearance = Appearance472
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
        Appearance464.TextHAlignAsString = "Center"
        Appearance464.TextVAlignAsString = "Middle"
        Me.lblYenC.Appearance = Appearance464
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
        Appearance465.TextHAlignAsString = "Center"
        Appearance465.TextVAlignAsString = "Middle"
        Me.lblYenB.Appearance = Appearance465
        Me.lblYenB.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenB.Location = New System.Drawing.Point(442, 74)
        Me.lblYenB.Name = "lblYenB"
        Me.lblYenB.Size = New System.Drawing.Size(16, 15)
        Me.lblYenB.TabIndex = 912
        Me.lblYenB.Text = "円"
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine93.LineWidth = 2
        Me.JalnorexLine93.Location = New System.Drawing.Point(0, 71)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(1177, 2)
        Me.JalnorexLine93.TabIndex = 16
        Me.JalnorexLine93.TabStop = False
        '
        'lblYenA
        '
        Appearance466.TextHAlignAsString = "Center"
        Appearance466.TextVAlignAsString = "Middle"
        Me.lblYenA.Appearance = Appearance466
        Me.lblYenA.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenA.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenA.Location = New System.Drawing.Point(298, 74)
        Me.lblYenA.Name = "lblYenA"
        Me.lblYenA.Size = New System.Drawing.Size(16, 15)
        Me.lblYenA.TabIndex = 911
        Me.lblYenA.Text = "円"
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine94.Location = New System.Drawing.Point(27, 112)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(1150, 1)
        Me.JalnorexLine94.TabIndex = 910
        Me.JalnorexLine94.TabStop = False
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine95.Location = New System.Drawing.Point(27, 71)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine95.TabIndex = 899
        Me.JalnorexLine95.TabStop = False
        '
        'lblShunyuKingaku
        '
        Me.lblShunyuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuKingaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShunyuKingaku.IsVertical = True
        Me.lblShunyuKingaku.Location = New System.Drawing.Point(5, 76)
        Me.lblShunyuKingaku.Name = "lblShunyuKingaku"
        Me.lblShunyuKingaku.Size = New System.Drawing.Size(17, 160)
        Me.lblShunyuKingaku.TabIndex = 898
        Me.lblShunyuKingaku.TabStop = False
        Me.lblShunyuKingaku.Text = "収　入　金　額"
        Me.lblShunyuKingaku.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblFudosanKazei1No
        '
        Appearance467.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance467.TextHAlignAsString = "Center"
        Appearance467.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei1No.Appearance = Appearance467
        Me.lblFudosanKazei1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei1No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei1No.Location = New System.Drawing.Point(153, 76)
        Me.lblFudosanKazei1No.Name = "lblFudosanKazei1No"
        Me.lblFudosanKazei1No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei1No.TabIndex = 73
        Me.lblFudosanKazei1No.Text = "①"
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine99.LineWidth = 2
        Me.JalnorexLine99.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(2, 237)
        Me.JalnorexLine99.TabIndex = 69
        Me.JalnorexLine99.TabStop = False
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine101.LineWidth = 2
        Me.JalnorexLine101.Location = New System.Drawing.Point(3, -37)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(1035, 2)
        Me.JalnorexLine101.TabIndex = 68
        Me.JalnorexLine101.TabStop = False
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine102.Location = New System.Drawing.Point(151, 73)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine102.TabIndex = 72
        Me.JalnorexLine102.TabStop = False
        '
        'lblInput1Gx1
        '
        Appearance468.TextHAlignAsString = "Center"
        Appearance468.TextVAlignAsString = "Middle"
        Me.lblInput1Gx1.Appearance = Appearance468
        Me.lblInput1Gx1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Gx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Gx1.Location = New System.Drawing.Point(1033, 54)
        Me.lblInput1Gx1.Name = "lblInput1Gx1"
        Me.lblInput1Gx1.Size = New System.Drawing.Size(137, 16)
        Me.lblInput1Gx1.TabIndex = 1354
        Me.lblInput1Gx1.Text = "Ｇ"
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine129.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine129.Location = New System.Drawing.Point(744, 10)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(145, 42)
        Me.JalnorexLine129.TabIndex = 1355
        Me.JalnorexLine129.TabStop = False
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine126.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine126.Location = New System.Drawing.Point(1031, 10)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(145, 42)
        Me.JalnorexLine126.TabIndex = 1356
        Me.JalnorexLine126.TabStop = False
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
        'frmShzVR060KazeiFudosan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.lblFudosanShotoku)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmShzVR060KazeiFudosan"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.lblFudosanShotoku, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.pnlInput2.ResumeLayout(False)
        CType(Me.txtFudosanKazei7G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei7F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazeiName12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei7C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei15A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput1.ResumeLayout(False)
        CType(Me.txtFudosanKazeiName3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
