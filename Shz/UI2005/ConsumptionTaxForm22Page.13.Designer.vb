Partial Class frmShzVR051Fuhyo22
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''InitializeComponent の部分メソッドです。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()

        Dim titleAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim decimalBits As Int32()
        Dim shortcutKeys As String()
        Dim shortcutActions As GrapeCity.Win.Input.KeyActions()

        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 861
        Me.uclFixGuide.TabStop = False
        titleAppearance.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = titleAppearance
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
        Me.lblTitle1.TabIndex = 862
        Me.lblTitle1.Text = "第４－(６)号様式"
        decimalBits = New Integer() {0, 0, 0, 0}
        Me.txtFhyo2_2Kingaku9C.CalculateValue = New Decimal(decimalBits)
        Me.txtFhyo2_2Kingaku9C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_2Kingaku9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku9C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku9C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku9C.Location = New System.Drawing.Point(289, 379)
        decimalBits = New Integer() {276447231, 23283, 0, 0}
        Me.txtFhyo2_2Kingaku9C.MaxValue = New Decimal(decimalBits)
        decimalBits = New Integer() {276447231, 23283, 0, -2147483648}
        Me.txtFhyo2_2Kingaku9C.MinValue = New Decimal(decimalBits)
        Me.txtFhyo2_2Kingaku9C.Name = "txtFhyo2_2Kingaku9C"
        shortcutKeys = New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        shortcutActions = New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl}
        Me.txtFhyo2_2Kingaku9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(shortcutKeys, shortcutActions)
        Me.txtFhyo2_2Kingaku9C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku9C.TabIndex = 9
        Me.txtFhyo2_2Kingaku9C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku9C.Value = Nothing
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzVR051Fuhyo22"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlLabel.ResumeLayout(False)
        Me.pnlKingaku.ResumeLayout(False)
        CType(Me.txtFhyo2_2Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku12A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku11X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku11A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku12X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku25A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku25X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku25C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku25B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku14X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku13X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku1X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku28X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku27X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku26X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku24X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku23X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku22X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku21X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku20X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku19X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku18X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku17X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku16X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku15X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku10X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku9X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku7X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku4X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku28C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku27C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku26C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku24C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku23C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku22C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku21C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku20C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku19C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku18C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku17C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku16C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku15C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku10C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku28B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku27B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku26B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku24B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku23B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku22B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku21B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku20B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku19B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku18B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku17B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku16B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku10B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku27A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku26A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku28A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku24A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku23A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku20A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku19A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku16A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku10A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku22A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku21A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku17A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku18A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
