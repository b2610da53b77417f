Partial Public Class frmShzV272Fuhyo22
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        '
        'txtFhyo22Kingaku15A
        '
        Me.txtFhyo22Kingaku15A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku15A.Location = New System.Drawing.Point(3, 666)
        Me.txtFhyo22Kingaku15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku15A.Name = "txtFhyo22Kingaku15A"
        Me.txtFhyo22Kingaku15A.ReadOnly = True
        Me.txtFhyo22Kingaku15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku15A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku15A.TabIndex = 38
        Me.txtFhyo22Kingaku15A.TabStop = False
        Me.txtFhyo22Kingaku15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo22Kingaku15A.Value = Nothing
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(143, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 1069)
        Me.JalnorexLine31.TabIndex = 891
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(286, 0)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 1069)
        Me.JalnorexLine32.TabIndex = 892
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine33.Location = New System.Drawing.Point(429, 0)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(1, 1069)
        Me.JalnorexLine33.TabIndex = 893
        Me.JalnorexLine33.TabStop = False
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 861
        Me.uclFixGuide.TabStop = False
        '
        'frmShzV272Fuhyo22
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzV272Fuhyo22"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlLabel.ResumeLayout(False)
        Me.pnlKingaku.ResumeLayout(False)
        CType(Me.txtFhyo22Kingaku11D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku10D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku10C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku8C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku24D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku23D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku22D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku21D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku20D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku19D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku18D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku17D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku16D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku15D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku14D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku13D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku12D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku9D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku8D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku7D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku6D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku5D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku2D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku24C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku23C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku22C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku21C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku20C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku19C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku18C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku17C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku16C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku15C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku24B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku23B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku22B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku21B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku20B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku19B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku18B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku17B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku16B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku15B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku13B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku23A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku22A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku24A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku21A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku20A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku17A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku16A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku13A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku12A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku19A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku18A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku14A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku15A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
