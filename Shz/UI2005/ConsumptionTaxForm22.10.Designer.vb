Partial Class frmShz8PerFuhyo22
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイン サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()

        '
        'txtFhyo22Kingaku1C
        '
        Me.txtFhyo22Kingaku1C.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtFhyo22Kingaku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku1C.Location = New System.Drawing.Point(289, 57)
        Me.txtFhyo22Kingaku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku1C.Name = "txtFhyo22Kingaku1C"
        Me.txtFhyo22Kingaku1C.ReadOnly = True
        Me.txtFhyo22Kingaku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ReverseTab})
        Me.txtFhyo22Kingaku1C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku1C.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Orientation.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku1C.TabIndex = 5
        Me.txtFhyo22Kingaku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo22Kingaku1C.Value = Nothing
        '
        'txtFhyo22Kingaku8B
        '
        Me.txtFhyo22Kingaku8B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo22Kingaku8B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku8B.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtFhyo22Kingaku8B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku8B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku8B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku8B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku8B.Location = New System.Drawing.Point(146, 379)
        Me.txtFhyo22Kingaku8B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku8B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku8B.Name = "txtFhyo22Kingaku8B"
        Me.txtFhyo22Kingaku8B.ReadOnly = True
        Me.txtFhyo22Kingaku8B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ReverseTab})
        Me.txtFhyo22Kingaku8B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku8B.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Orientation.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku8B.TabIndex = 15
        Me.txtFhyo22Kingaku8B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo22Kingaku8B.Value = Nothing
        '
        'txtFhyo22Kingaku8C
        '
        Me.txtFhyo22Kingaku8C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo22Kingaku8C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku8C.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtFhyo22Kingaku8C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku8C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku8C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku8C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku8C.Location = New System.Drawing.Point(289, 379)
        Me.txtFhyo22Kingaku8C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku8C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku8C.Name = "txtFhyo22Kingaku8C"
        Me.txtFhyo22Kingaku8C.ReadOnly = True
        Me.txtFhyo22Kingaku8C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ReverseTab})
        Me.txtFhyo22Kingaku8C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku8C.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Orientation.Horizontal, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku8C.TabIndex = 16
        Me.txtFhyo22Kingaku8C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo22Kingaku8C.Value = Nothing
        '
        'frmShz8PerFuhyo22
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz8PerFuhyo22"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlLabel.ResumeLayout(False)
        Me.pnlKingaku.ResumeLayout(False)
        CType(Me.txtFhyo22Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtFhyo22Kingaku11D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku10D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku9D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku8D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku7D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku6D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku5D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku2D, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtFhyo22Kingaku11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku10C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtFhyo22Kingaku11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku10B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku21A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku20A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku22A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku19A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku18A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku15A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku14A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku11A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku10A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku17A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku16A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku12A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku13A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo22Kingaku8C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
