Partial Class frmShz10PerFuhyo51
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_1Kingaku12F
        '
        Me.txtFhyo5_1Kingaku12F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku12F.Value = Nothing
        '
        'txtFhyo5_1Kingaku12E
        '
        Me.txtFhyo5_1Kingaku12E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku12E.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo5_1Kingaku12E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku12E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku12E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku12E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku12E.Location = New System.Drawing.Point(475, 295)
        Me.txtFhyo5_1Kingaku12E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku12E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku12E.Name = "txtFhyo5_1Kingaku12E"
        Me.txtFhyo5_1Kingaku12E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku12E.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku12E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku12E.TabIndex = 60
        Me.txtFhyo5_1Kingaku12E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku12E.Value = Nothing
        '
        'txtFhyo5_1Kingaku12D
        '
        Me.txtFhyo5_1Kingaku12D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku12D.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo5_1Kingaku12D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku12D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku12D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku12D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku12D.Location = New System.Drawing.Point(328, 295)
        Me.txtFhyo5_1Kingaku12D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku12D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku12D.Name = "txtFhyo5_1Kingaku12D"
        Me.txtFhyo5_1Kingaku12D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku12D.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku12D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku12D.TabIndex = 59
        Me.txtFhyo5_1Kingaku12D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku12D.Value = Nothing
        '
        'lblFhyo5_1Kingaku12No
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku12No.Appearance = Appearance4
        Me.lblFhyo5_1Kingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku12No.Location = New System.Drawing.Point(158, 289)
        Me.lblFhyo5_1Kingaku12No.Name = "lblFhyo5_1Kingaku12No"
        Me.lblFhyo5_1Kingaku12No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_1Kingaku12No.TabIndex = 1788
        Me.lblFhyo5_1Kingaku12No.Text = "⑫"
        '
        'lblFhyo5_1Kingaku12x2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku12x2.Appearance = Appearance3
        Me.lblFhyo5_1Kingaku12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku12x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku12x2.JustifyFull = True
        Me.lblFhyo5_1Kingaku12x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku12x2.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku12x2.Location = New System.Drawing.Point(25, 307)
        Me.lblFhyo5_1Kingaku12x2.Name = "lblFhyo5_1Kingaku12x2"
        Me.lblFhyo5_1Kingaku12x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_1Kingaku12x2.TabIndex = 1787
        Me.lblFhyo5_1Kingaku12x2.Text = "（不動産業）"
        '
        'lblFhyo5_1Kingaku12x1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku12x1.Appearance = Appearance5
        Me.lblFhyo5_1Kingaku12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku12x1.JustifyFull = True
        Me.lblFhyo5_1Kingaku12x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku12x1.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku12x1.Location = New System.Drawing.Point(25, 289)
        Me.lblFhyo5_1Kingaku12x1.Name = "lblFhyo5_1Kingaku12x1"
        Me.lblFhyo5_1Kingaku12x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_1Kingaku12x1.TabIndex = 1786
        Me.lblFhyo5_1Kingaku12x1.Text = "第六種事業"
        '
        'JalnorexLine109
        '
        Me.JalnorexLine109.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine109.Location = New System.Drawing.Point(24, 288)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine109.TabIndex = 1785
        Me.JalnorexLine109.TabStop = False
        '
        'lblInput3Sub1KbnFUnit1
        '
        Me.lblInput3Sub1KbnFUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnFUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnFUnit1.Location = New System.Drawing.Point(751, 45)
        Me.lblInput3Sub1KbnFUnit1.Name = "lblInput3Sub1KbnFUnit1"
        Me.lblInput3Sub1KbnFUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnFUnit1.TabIndex = 1784
        Me.lblInput3Sub1KbnFUnit1.Text = "円"
        '
        'lblInput3Sub1KbnEUnit1
        '
        Me.lblInput3Sub1KbnEUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnEUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnEUnit1.Location = New System.Drawing.Point(605, 45)
        Me.lblInput3Sub1KbnEUnit1.Name = "lblInput3Sub1KbnEUnit1"
        Me.lblInput3Sub1KbnEUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnEUnit1.TabIndex = 1783
        Me.lblInput3Sub1KbnEUnit1.Text = "円"
        '
        'lblInput3Sub1KbnDUnit1
        '
        Me.lblInput3Sub1KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnDUnit1.Location = New System.Drawing.Point(457, 45)
        Me.lblInput3Sub1KbnDUnit1.Name = "lblInput3Sub1KbnDUnit1"
        Me.lblInput3Sub1KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnDUnit1.TabIndex = 1782
        Me.lblInput3Sub1KbnDUnit1.Text = "円"
        '
        'lblInput3Sub1KbnXUnit1
        '
        Me.lblInput3Sub1KbnXUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnXUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnXUnit1.Location = New System.Drawing.Point(310, 45)
        Me.lblInput3Sub1KbnXUnit1.Name = "lblInput3Sub1KbnXUnit1"
        Me.lblInput3Sub1KbnXUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnXUnit1.TabIndex = 1781
        Me.lblInput3Sub1KbnXUnit1.Text = "円"
        '
        'lblTani
        '
        Me.lblTani.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani.Location = New System.Drawing.Point(804, 70)
        Me.lblTani.Name = "lblTani"
        Me.lblTani.Size = New System.Drawing.Size(16, 8)
        Me.lblTani.TabIndex = 564
        Me.lblTani.Text = "％"
        '
        'txtFhyo5_1Kingaku11E
        '
        Me.txtFhyo5_1Kingaku11E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku11E.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo5_1Kingaku11E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku11E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku11E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku11E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku11E.Location = New System.Drawing.Point(475, 255)
        Me.txtFhyo5_1Kingaku11E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku11E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku11E.Name = "txtFhyo5_1Kingaku11E"
        Me.txtFhyo5_1Kingaku11E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku11E.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku11E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku11E.TabIndex = 55
        Me.txtFhyo5_1Kingaku11E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku11E.Value = Nothing
        '
        'txtFhyo5_1Kingaku11D
        '
        Me.txtFhyo5_1Kingaku11D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku11D.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo5_1Kingaku11D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku11D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku11D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku11D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku11D.Location = New System.Drawing.Point(328, 255)
        Me.txtFhyo5_1Kingaku11D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku11D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku11D.Name = "txtFhyo5_1Kingaku11D"
        Me.txtFhyo5_1Kingaku11D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku11D.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku11D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku11D.TabIndex = 54
        Me.txtFhyo5_1Kingaku11D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku11D.Value = Nothing
        '
        'txtFhyo5_1Kingaku10E
        '
        Me.txtFhyo5_1Kingaku10E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku10E.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo5_1Kingaku10E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku10E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku10E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku10E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku10E.Location = New System.Drawing.Point(475, 214)
        Me.txtFhyo5_1Kingaku10E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku10E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku10E.Name = "txtFhyo5_1Kingaku10E"
        Me.txtFhyo5_1Kingaku10E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku10E.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku10E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku10E.TabIndex = 50
        Me.txtFhyo5_1Kingaku10E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku10E.Value = Nothing
        '
        'txtFhyo5_1Kingaku10D
        '
        Me.txtFhyo5_1Kingaku10D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku10D.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo5_1Kingaku10D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku10D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku10D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku10D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku10D.Location = New System.Drawing.Point(328, 214)
        Me.txtFhyo5_1Kingaku10D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku10D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku10D.Name = "txtFhyo5_1Kingaku10D"
        Me.txtFhyo5_1Kingaku10D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku10D.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku10D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku10D.TabIndex = 49
        Me.txtFhyo5_1Kingaku10D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku10D.Value = Nothing
        '
        'txtFhyo5_1Kingaku9E
        '
        Me.txtFhyo5_1Kingaku9E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku9E.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo5_1Kingaku9E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku9E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku9E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku9E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku9E.Location = New System.Drawing.Point(475, 173)
        Me.txtFhyo5_1Kingaku9E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku9E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku9E.Name = "txtFhyo5_1Kingaku9E"
        Me.txtFhyo5_1Kingaku9E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku9E.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku9E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku9E.TabIndex = 45
        Me.txtFhyo5_1Kingaku9E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku9E.Value = Nothing
        '
        'txtFhyo5_1Kingaku9D
        '
        Me.txtFhyo5_1Kingaku9D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku9D.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo5_1Kingaku9D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku9D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku9D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku9D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku9D.Location = New System.Drawing.Point(328, 173)
        Me.txtFhyo5_1Kingaku9D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku9D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku9D.Name = "txtFhyo5_1Kingaku9D"
        Me.txtFhyo5_1Kingaku9D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku9D.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku9D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku9D.TabIndex = 44
        Me.txtFhyo5_1Kingaku9D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku9D.Value = Nothing
        '
        'txtFhyo5_1Kingaku11FWariai
        '
        Me.txtFhyo5_1Kingaku11FWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku11FWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku11FWariai.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo5_1Kingaku11FWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_1Kingaku11FWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku11FWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku11FWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_1Kingaku11FWariai.Location = New System.Drawing.Point(769, 255)
        Me.txtFhyo5_1Kingaku11FWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_1Kingaku11FWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku11FWariai.Name = "txtFhyo5_1Kingaku11FWariai"
        Me.txtFhyo5_1Kingaku11FWariai.ReadOnly = True
        Me.txtFhyo5_1Kingaku11FWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku11FWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_1Kingaku11FWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku11FWariai.TabIndex = 57
        Me.txtFhyo5_1Kingaku11FWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku11FWariai.Value = Nothing
        '
        'txtFhyo5_1Kingaku10FWariai
        '
        Me.txtFhyo5_1Kingaku10FWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku10FWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku10FWariai.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo5_1Kingaku10FWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_1Kingaku10FWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku10FWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku10FWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_1Kingaku10FWariai.Location = New System.Drawing.Point(769, 214)
        Me.txtFhyo5_1Kingaku10FWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_1Kingaku10FWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku10FWariai.Name = "txtFhyo5_1Kingaku10FWariai"
        Me.txtFhyo5_1Kingaku10FWariai.ReadOnly = True
        Me.txtFhyo5_1Kingaku10FWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku10FWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_1Kingaku10FWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku10FWariai.TabIndex = 52
        Me.txtFhyo5_1Kingaku10FWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku10FWariai.Value = Nothing
        '
        'txtFhyo5_1Kingaku9FWariai
        '
        Me.txtFhyo5_1Kingaku9FWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku9FWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku9FWariai.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo5_1Kingaku9FWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_1Kingaku9FWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku9FWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku9FWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_1Kingaku9FWariai.Location = New System.Drawing.Point(769, 173)
        Me.txtFhyo5_1Kingaku9FWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_1Kingaku9FWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku9FWariai.Name = "txtFhyo5_1Kingaku9FWariai"
        Me.txtFhyo5_1Kingaku9FWariai.ReadOnly = True
        Me.txtFhyo5_1Kingaku9FWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku9FWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_1Kingaku9FWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku9FWariai.TabIndex = 47
        Me.txtFhyo5_1Kingaku9FWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku9FWariai.Value = Nothing
        '
        'txtFhyo5_1Kingaku8FWariai
        '
        Me.txtFhyo5_1Kingaku8FWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku8FWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku8FWariai.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo5_1Kingaku8FWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_1Kingaku8FWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku8FWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku8FWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_1Kingaku8FWariai.Location = New System.Drawing.Point(769, 132)
        Me.txtFhyo5_1Kingaku8FWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_1Kingaku8FWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku8FWariai.Name = "txtFhyo5_1Kingaku8FWariai"
        Me.txtFhyo5_1Kingaku8FWariai.ReadOnly = True
        Me.txtFhyo5_1Kingaku8FWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku8FWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_1Kingaku8FWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku8FWariai.TabIndex = 42
    End Sub

End Class
