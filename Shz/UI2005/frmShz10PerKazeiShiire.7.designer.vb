Partial Class frmShz10PerKazeiShiire
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''Visual Basic デザイナーで必要なメソッドです。
    '''コードエディターを使って変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.txtKazeiShiireKingaku5D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku5D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku5D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku5D.Location = New System.Drawing.Point(562, 123)
        Me.txtKazeiShiireKingaku5D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku5D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku5D.Name = "txtKazeiShiireKingaku5D"
        Me.txtKazeiShiireKingaku5D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku5D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku5D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku5D.TabIndex = 18
        Me.txtKazeiShiireKingaku5D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku5D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku5E
        '
        Me.txtKazeiShiireKingaku5E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku5E.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtKazeiShiireKingaku5E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku5E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku5E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku5E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku5E.Location = New System.Drawing.Point(705, 123)
        Me.txtKazeiShiireKingaku5E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku5E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku5E.Name = "txtKazeiShiireKingaku5E"
        Me.txtKazeiShiireKingaku5E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku5E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku5E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku5E.TabIndex = 19
        Me.txtKazeiShiireKingaku5E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku5E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku5F
        '
        Me.txtKazeiShiireKingaku5F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku5F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku5F.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtKazeiShiireKingaku5F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku5F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku5F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku5F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku5F.Location = New System.Drawing.Point(848, 123)
        Me.txtKazeiShiireKingaku5F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku5F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku5F.Name = "txtKazeiShiireKingaku5F"
        Me.txtKazeiShiireKingaku5F.ReadOnly = True
        Me.txtKazeiShiireKingaku5F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku5F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku5F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku5F.TabIndex = 20
        Me.txtKazeiShiireKingaku5F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku5F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku4F
        '
        Me.txtKazeiShiireKingaku4F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku4F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku4F.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtKazeiShiireKingaku4F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku4F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku4F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku4F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku4F.Location = New System.Drawing.Point(848, 82)
        Me.txtKazeiShiireKingaku4F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku4F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku4F.Name = "txtKazeiShiireKingaku4F"
        Me.txtKazeiShiireKingaku4F.ReadOnly = True
        Me.txtKazeiShiireKingaku4F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku4F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku4F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku4F.TabIndex = 16
        Me.txtKazeiShiireKingaku4F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku4F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku8E
        '
        Me.txtKazeiShiireKingaku8E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku8E.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtKazeiShiireKingaku8E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku8E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku8E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku8E.Location = New System.Drawing.Point(705, 123)
        Me.txtKazeiShiireKingaku8E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku8E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku8E.Name = "txtKazeiShiireKingaku8E"
        Me.txtKazeiShiireKingaku8E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku8E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku8E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8E.TabIndex = 31
        Me.txtKazeiShiireKingaku8E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku8E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku8D
        '
        Me.txtKazeiShiireKingaku8D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku8D.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtKazeiShiireKingaku8D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku8D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku8D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku8D.Location = New System.Drawing.Point(562, 123)
        Me.txtKazeiShiireKingaku8D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku8D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku8D.Name = "txtKazeiShiireKingaku8D"
        Me.txtKazeiShiireKingaku8D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku8D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku8D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8D.TabIndex = 30
        Me.txtKazeiShiireKingaku8D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku8D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku7F
        '
        Me.txtKazeiShiireKingaku7F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku7F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku7F.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtKazeiShiireKingaku7F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku7F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku7F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku7F.Location = New System.Drawing.Point(848, 82)
        Me.txtKazeiShiireKingaku7F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku7F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku7F.Name = "txtKazeiShiireKingaku7F"
        Me.txtKazeiShiireKingaku7F.ReadOnly = True
        Me.txtKazeiShiireKingaku7F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku7F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku7F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7F.TabIndex = 28
        Me.txtKazeiShiireKingaku7F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku7F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku8F
        '
        Me.txtKazeiShiireKingaku8F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku8F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku8F.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtKazeiShiireKingaku8F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku8F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku8F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku8F.Location = New System.Drawing.Point(848, 123)
        Me.txtKazeiShiireKingaku8F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku8F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku8F.Name = "txtKazeiShiireKingaku8F"
        Me.txtKazeiShiireKingaku8F.ReadOnly = True
        Me.txtKazeiShiireKingaku8F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku8F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku8F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8F.TabIndex = 32
        Me.txtKazeiShiireKingaku8F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku8F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmShz10PerKazeiShiire
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmShz10PerKazeiShiire"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.pnlBase.ResumeLayout(False)
        Me.pnlInput3.ResumeLayout(False)
        CType(Me.txtKazeiShiireKingaku6E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku6D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku4E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireShotokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku6F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput2.ResumeLayout(False)
        CType(Me.txtKazeiShiireKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku3F, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput5.ResumeLayout(False)
        CType(Me.txtKazeiShiireKingaku10F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku10D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku10E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput6.ResumeLayout(False)
        Me.pnlKazeiShiireKaribarai11.ResumeLayout(False)
        CType(Me.txtKazeiShiireKaribarai11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireZeikomi13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKazeiShiireKaribarai12.ResumeLayout(False)
        CType(Me.txtKazeiShiireKaribarai12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKazeiShiireKaribarai13.ResumeLayout(False)
        CType(Me.txtKazeiShiireKaribarai13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireZeikomi11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireZeikomi12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput4.ResumeLayout(False)
        CType(Me.txtKazeiShiireKingaku9E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku9D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku7E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku7D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku9F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput1.ResumeLayout(False)
        CType(Me.txtKazeiShiireKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku2D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku2F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku1F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku5D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku5E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku5F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku4F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku8E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku8D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku7F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku8F, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
