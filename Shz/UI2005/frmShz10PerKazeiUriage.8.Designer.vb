Partial Class frmShz10PerKazeiUriage
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtKazeiUriageKingaku5E
        '
        Me.txtKazeiUriageKingaku5E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku5E.Location = New System.Drawing.Point(705, 123)
        Me.txtKazeiUriageKingaku5E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku5E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku5E.Name = "txtKazeiUriageKingaku5E"
        Me.txtKazeiUriageKingaku5E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku5E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku5E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku5E.TabIndex = 19
        Me.txtKazeiUriageKingaku5E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku5E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku5D
        '
        Me.txtKazeiUriageKingaku5D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku5D.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKazeiUriageKingaku5D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku5D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku5D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku5D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku5D.Location = New System.Drawing.Point(562, 123)
        Me.txtKazeiUriageKingaku5D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku5D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku5D.Name = "txtKazeiUriageKingaku5D"
        Me.txtKazeiUriageKingaku5D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku5D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku5D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku5D.TabIndex = 18
        Me.txtKazeiUriageKingaku5D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku5D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku4F
        '
        Me.txtKazeiUriageKingaku4F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku4F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku4F.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKazeiUriageKingaku4F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku4F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku4F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku4F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku4F.Location = New System.Drawing.Point(848, 82)
        Me.txtKazeiUriageKingaku4F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku4F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku4F.Name = "txtKazeiUriageKingaku4F"
        Me.txtKazeiUriageKingaku4F.ReadOnly = True
        Me.txtKazeiUriageKingaku4F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku4F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku4F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku4F.TabIndex = 16
        Me.txtKazeiUriageKingaku4F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku4F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku5F
        '
        Me.txtKazeiUriageKingaku5F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku5F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku5F.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKazeiUriageKingaku5F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku5F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku5F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku5F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku5F.Location = New System.Drawing.Point(848, 123)
        Me.txtKazeiUriageKingaku5F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku5F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku5F.Name = "txtKazeiUriageKingaku5F"
        Me.txtKazeiUriageKingaku5F.ReadOnly = True
        Me.txtKazeiUriageKingaku5F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku5F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku5F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku5F.TabIndex = 20
        Me.txtKazeiUriageKingaku5F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku5F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku8E
        '
        Me.txtKazeiUriageKingaku8E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku8E.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKazeiUriageKingaku8E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku8E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku8E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku8E.Location = New System.Drawing.Point(705, 123)
        Me.txtKazeiUriageKingaku8E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku8E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku8E.Name = "txtKazeiUriageKingaku8E"
        Me.txtKazeiUriageKingaku8E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku8E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku8E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8E.TabIndex = 31
        Me.txtKazeiUriageKingaku8E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku8E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku8D
        '
        Me.txtKazeiUriageKingaku8D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku8D.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKazeiUriageKingaku8D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku8D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku8D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku8D.Location = New System.Drawing.Point(562, 123)
        Me.txtKazeiUriageKingaku8D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku8D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku8D.Name = "txtKazeiUriageKingaku8D"
        Me.txtKazeiUriageKingaku8D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku8D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku8D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8D.TabIndex = 30
        Me.txtKazeiUriageKingaku8D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku8D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku7F
        '
        Me.txtKazeiUriageKingaku7F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku7F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku7F.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKazeiUriageKingaku7F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku7F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku7F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku7F.Location = New System.Drawing.Point(848, 82)
        Me.txtKazeiUriageKingaku7F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku7F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku7F.Name = "txtKazeiUriageKingaku7F"
        Me.txtKazeiUriageKingaku7F.ReadOnly = True
        Me.txtKazeiUriageKingaku7F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku7F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku7F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7F.TabIndex = 28
        Me.txtKazeiUriageKingaku7F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku7F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku8F
        '
        Me.txtKazeiUriageKingaku8F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku8F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku8F.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKazeiUriageKingaku8F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku8F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku8F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku8F.Location = New System.Drawing.Point(848, 123)
        Me.txtKazeiUriageKingaku8F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku8F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku8F.Name = "txtKazeiUriageKingaku8F"
        Me.txtKazeiUriageKingaku8F.ReadOnly = True
        Me.txtKazeiUriageKingaku8F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku8F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku8F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8F.TabIndex = 32
        Me.txtKazeiUriageKingaku8F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku8F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmShz10PerKazeiUriage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmShz10PerKazeiUriage"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlInput1.ResumeLayout(False)
        CType(Me.txtKazeiUriageKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku2D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku2F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku1F, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput4.ResumeLayout(False)
        CType(Me.txtKazeiUriageKingaku9E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku9D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku7E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku7D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku9F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput6.ResumeLayout(False)
        Me.pnlKazeiUriageKariuke11.ResumeLayout(False)
        CType(Me.txtKazeiUriageKariuke11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageZeikomi13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKazeiUriageKariuke12.ResumeLayout(False)
        CType(Me.txtKazeiUriageKariuke12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKazeiUriageKariuke13.ResumeLayout(False)
        CType(Me.txtKazeiUriageKariuke13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageZeikomi11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageZeikomi12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput5.ResumeLayout(False)
        CType(Me.txtKazeiUriageKingaku10F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku10D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku10E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput2.ResumeLayout(False)
        CType(Me.txtKazeiUriageKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku3F, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput3.ResumeLayout(False)
        CType(Me.txtKazeiUriageKingaku6E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku6D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku4E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageShotokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku6F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBase.ResumeLayout(False)
        CType(Me.txtKazeiUriageKingaku5E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku5D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku4F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku5F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku8E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku8D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku7F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku8F, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
