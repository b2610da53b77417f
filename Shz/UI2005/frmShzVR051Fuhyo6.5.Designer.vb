Partial Class frmShzVR051Fuhyo6
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR051Fuhyo6))
        '
        'txtFhyo6Kingaku3A
        '
        Me.txtFhyo6Kingaku3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo6Kingaku3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo6Kingaku3A.Name = "txtFhyo6Kingaku3A"
        Me.txtFhyo6Kingaku3A.ReadOnly = True
        Me.txtFhyo6Kingaku3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo6Kingaku3A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo6Kingaku3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku3A.TabIndex = 6
        Me.txtFhyo6Kingaku3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo6Kingaku3A.Value = Nothing
        '
        'lblTotalC1x1
        '
        appearance100.TextHAlignAsString = "Center"
        appearance100.TextVAlignAsString = "Bottom"
        Me.lblTotalC1x1.Appearance = appearance100
        Me.lblTotalC1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalC1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalC1x1.JustifyPaddingLeft = 30
        Me.lblTotalC1x1.JustifyPaddingRight = 30
        Me.lblTotalC1x1.Location = New System.Drawing.Point(308, 2)
        Me.lblTotalC1x1.Name = "lblTotalC1x1"
        Me.lblTotalC1x1.Size = New System.Drawing.Size(152, 24)
        Me.lblTotalC1x1.TabIndex = 610
        Me.lblTotalC1x1.Text = "合計 Ｃ"
        '
        'lblTotalC1x2
        '
        appearance101.TextHAlignAsString = "Center"
        appearance101.TextVAlignAsString = "Top"
        Me.lblTotalC1x2.Appearance = appearance101
        Me.lblTotalC1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalC1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalC1x2.JustifyPaddingLeft = 30
        Me.lblTotalC1x2.JustifyPaddingRight = 30
        Me.lblTotalC1x2.Location = New System.Drawing.Point(308, 26)
        Me.lblTotalC1x2.Name = "lblTotalC1x2"
        Me.lblTotalC1x2.Size = New System.Drawing.Size(152, 24)
        Me.lblTotalC1x2.TabIndex = 681
        Me.lblTotalC1x2.Text = "（Ａ＋Ｂ）"
        '
        'lblZeiritsuB1x1
        '
        appearance97.TextHAlignAsString = "Center"
        appearance97.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuB1x1.Appearance = appearance97
        Me.lblZeiritsuB1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB1x1.JustifyPaddingLeft = 30
        Me.lblZeiritsuB1x1.JustifyPaddingRight = 30
        Me.lblZeiritsuB1x1.Location = New System.Drawing.Point(155, 2)
        Me.lblZeiritsuB1x1.Name = "lblZeiritsuB1x1"
        Me.lblZeiritsuB1x1.Size = New System.Drawing.Size(152, 24)
        Me.lblZeiritsuB1x1.TabIndex = 609
        Me.lblZeiritsuB1x1.Text = "税率7.8％適用分"
        '
        'lblZeiritsuB1x2
        '
        appearance98.TextHAlignAsString = "Center"
        appearance98.TextVAlignAsString = "Top"
        Me.lblZeiritsuB1x2.Appearance = appearance98
        Me.lblZeiritsuB1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB1x2.JustifyPaddingLeft = 30
        Me.lblZeiritsuB1x2.JustifyPaddingRight = 30
        Me.lblZeiritsuB1x2.Location = New System.Drawing.Point(155, 26)
        Me.lblZeiritsuB1x2.Name = "lblZeiritsuB1x2"
        Me.lblZeiritsuB1x2.Size = New System.Drawing.Size(152, 24)
        Me.lblZeiritsuB1x2.TabIndex = 680
        Me.lblZeiritsuB1x2.Text = "Ｂ"
        '
        'lblZeiritsuA1x1
        '
        appearance99.TextHAlignAsString = "Center"
        appearance99.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuA1x1.Appearance = appearance99
        Me.lblZeiritsuA1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA1x1.JustifyPaddingLeft = 30
        Me.lblZeiritsuA1x1.JustifyPaddingRight = 30
        Me.lblZeiritsuA1x1.Location = New System.Drawing.Point(2, 2)
        Me.lblZeiritsuA1x1.Name = "lblZeiritsuA1x1"
        Me.lblZeiritsuA1x1.Size = New System.Drawing.Size(152, 24)
        Me.lblZeiritsuA1x1.TabIndex = 608
        Me.lblZeiritsuA1x1.Text = "税率6.24％適用分"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 861
        Me.uclFixGuide.TabStop = False
        '
        'frmShzVR051Fuhyo6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzVR051Fuhyo6"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMiddle.ResumeLayout(False)
        CType(Me.txtFhyo6Kingaku7B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku7C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlunder.ResumeLayout(False)
        CType(Me.txtFhyo6Kingaku8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku8C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku8A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLabel.ResumeLayout(False)
        Me.pnlKingaku.ResumeLayout(False)
        CType(Me.txtFhyo6Kingaku6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku4B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku6C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo6Kingaku3A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
