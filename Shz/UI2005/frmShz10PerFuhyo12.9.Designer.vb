Partial Class frmShz10PerFuhyo12
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblZeiritsuA1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuA1.TabIndex = 5
        Me.lblZeiritsuA1.Text = "税率３％適用分"
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance7
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.JustifyFull = True
        Me.lblKbn.JustifyPaddingLeft = 20
        Me.lblKbn.JustifyPaddingRight = 20
        Me.lblKbn.Location = New System.Drawing.Point(2, 2)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(176, 40)
        Me.lblKbn.TabIndex = 4
        Me.lblKbn.Text = "区分"
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(825, 2)
        Me.JalnorexLine2.TabIndex = 1
        Me.JalnorexLine2.TabStop = False
        Me.pnlHeader.AutoScroll = True
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHeader.Controls.Add(Me.lblTotalX2)
        Me.pnlHeader.Controls.Add(Me.lblTotalX1)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuC2)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuC1)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuB2)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuB1)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuA2)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuA1)
        Me.pnlHeader.Controls.Add(Me.lblKbn)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine44)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine43)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine42)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine2)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine45)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine46)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine47)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine48)
        Me.pnlHeader.Location = New System.Drawing.Point(4, 78)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(825, 43)
        Me.pnlHeader.TabIndex = 865
        Me.JalnorexLine44.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(2, 42)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine44.TabIndex = 53
        Me.JalnorexLine44.TabStop = False
        Me.JalnorexLine43.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.LineWidth = 2
        Me.JalnorexLine43.Location = New System.Drawing.Point(823, 2)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine43.TabIndex = 4
        Me.JalnorexLine43.TabStop = False
        Me.JalnorexLine42.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine42.TabIndex = 2
        Me.JalnorexLine42.TabStop = False
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine45.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 42)
        Me.JalnorexLine45.TabIndex = 76
        Me.JalnorexLine45.TabStop = False
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 42)
        Me.JalnorexLine46.TabIndex = 77
        Me.JalnorexLine46.TabStop = False
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine47.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1, 42)
        Me.JalnorexLine47.TabIndex = 78
        Me.JalnorexLine47.TabStop = False
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine48.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 42)
        Me.JalnorexLine48.TabIndex = 869
        Me.JalnorexLine48.TabStop = False
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblTitle3.Appearance = Appearance8
        Me.lblTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle3.Location = New System.Drawing.Point(93, 52)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.Size = New System.Drawing.Size(380, 16)
        Me.lblTitle3.TabIndex = 866
        Me.lblTitle3.Text = "〔経過措置対象課税資産の譲渡等を含む課税期間用〕"
        Me.txtFhyo1_2Kingaku1_1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_2Kingaku1_1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku1_1C.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNull
        Me.txtFhyo1_2Kingaku1_1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku1_1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku1_1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku1_1C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku1_1C.Location = New System.Drawing.Point(503, 49)
        Me.txtFhyo1_2Kingaku1_1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku1_1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku1_1C.Name = "txtFhyo1_2Kingaku1_1C"
        Me.txtFhyo1_2Kingaku1_1C.ReadOnly = True
        Me.txtFhyo1_2Kingaku1_1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_2Kingaku1_1C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku1_1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku1_1C.TabIndex = 6
        Me.txtFhyo1_2Kingaku1_1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku1_1C.Value = Nothing
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.lblTitle3)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz10PerFuhyo12"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle3, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtFhyo1_2Kingaku1_2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku1_1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku13B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku5_2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku1_1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku2X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku1_2X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku7X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku7C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku7B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku6X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku6C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku15X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku15C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku15B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku14X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku13X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku12X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku11X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku9X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku8X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku8C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku5_2X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku5_1X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku5_1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku5_1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku5_1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku5X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku4X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku4B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku3X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku1_1X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_2Kingaku1X, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.txtFhyo1_2Kingaku1_1C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
