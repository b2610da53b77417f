Partial Public Class frmShzVR051ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' デザイナー サポートに必要なメソッドです。このメソッドの内容を
    ''' コード エディターで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.txtIppanKingaku14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtIppanKingaku14, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        CType(Me.txtIppanKingaku14, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtIppanKingaku14, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtIppanKingaku14, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku14.Location = New System.Drawing.Point(216, 392)
        Me.txtIppanKingaku14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku14.Name = "txtIppanKingaku14"
        CType(Me.txtIppanKingaku14, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtIppanKingaku14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtIppanKingaku14.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtIppanKingaku14, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku14.TabIndex = 13
        Me.txtIppanKingaku14.TabStop = False
        Me.txtIppanKingaku14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtIppanKingaku14, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtIppanKingaku23
        '
        CType(Me.txtIppanKingaku23, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtIppanKingaku23, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        CType(Me.txtIppanKingaku23, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtIppanKingaku23, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtIppanKingaku23, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku23.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku23.Location = New System.Drawing.Point(216, 675)
        Me.txtIppanKingaku23.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku23.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku23.Name = "txtIppanKingaku23"
        CType(Me.txtIppanKingaku23, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtIppanKingaku23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtIppanKingaku23.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtIppanKingaku23, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku23.TabIndex = 22
        Me.txtIppanKingaku23.TabStop = False
        Me.txtIppanKingaku23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtIppanKingaku23, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtIppanKingaku20
        '
        CType(Me.txtIppanKingaku20, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtIppanKingaku20, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        CType(Me.txtIppanKingaku20, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtIppanKingaku20, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtIppanKingaku20, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku20.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku20.Location = New System.Drawing.Point(216, 592)
        Me.txtIppanKingaku20.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku20.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku20.Name = "txtIppanKingaku20"
        CType(Me.txtIppanKingaku20, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtIppanKingaku20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtIppanKingaku20.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtIppanKingaku20, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku20.TabIndex = 19
        Me.txtIppanKingaku20.TabStop = False
        Me.txtIppanKingaku20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtIppanKingaku20, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtIppanKingaku22
        '
        CType(Me.txtIppanKingaku22, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtIppanKingaku22, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        CType(Me.txtIppanKingaku22, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtIppanKingaku22, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtIppanKingaku22, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku22.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku22.Location = New System.Drawing.Point(216, 645)
        Me.txtIppanKingaku22.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku22.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku22.Name = "txtIppanKingaku22"
        CType(Me.txtIppanKingaku22, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtIppanKingaku22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtIppanKingaku22.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtIppanKingaku22, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku22.TabIndex = 21
        Me.txtIppanKingaku22.TabStop = False
        Me.txtIppanKingaku22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtIppanKingaku22, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtIppanKingaku25
        '
        CType(Me.txtIppanKingaku25, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtIppanKingaku25, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        CType(Me.txtIppanKingaku25, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtIppanKingaku25, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtIppanKingaku25, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku25.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku25.Location = New System.Drawing.Point(216, 735)
        Me.txtIppanKingaku25.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku25.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku25.Name = "txtIppanKingaku25"
        CType(Me.txtIppanKingaku25, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtIppanKingaku25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtIppanKingaku25.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtIppanKingaku25, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku25.TabIndex = 24
        Me.txtIppanKingaku25.TabStop = False
        Me.txtIppanKingaku25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtIppanKingaku25, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtIppanKingaku21
        '
        Me.txtIppanKingaku21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtIppanKingaku21, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        CType(Me.txtIppanKingaku21, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtIppanKingaku21, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku21.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtIppanKingaku21.Location = New System.Drawing.Point(216, 618)
        Me.txtIppanKingaku21.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku21.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku21.Name = "txtIppanKingaku21"
        Me.txtIppanKingaku21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtIppanKingaku21.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtIppanKingaku21, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku21.TabIndex = 20
        Me.txtIppanKingaku21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtIppanKingaku21, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtIppanKingaku24
        '
        Me.txtIppanKingaku24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtIppanKingaku24, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        CType(Me.txtIppanKingaku24, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtIppanKingaku24, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku24.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtIppanKingaku24.Location = New System.Drawing.Point(216, 705)
        Me.txtIppanKingaku24.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku24.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku24.Name = "txtIppanKingaku24"
        Me.txtIppanKingaku24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtIppanKingaku24.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtIppanKingaku24, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku24.TabIndex = 23
        Me.txtIppanKingaku24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtIppanKingaku24, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtIppanKingaku19
        '
        CType(Me.txtIppanKingaku19, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtIppanKingaku19, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        CType(Me.txtIppanKingaku19, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtIppanKingaku19, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtIppanKingaku19, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku19.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku19.Location = New System.Drawing.Point(216, 562)
        Me.txtIppanKingaku19.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku19.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku19.Name = "txtIppanKingaku19"
        CType(Me.txtIppanKingaku19, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtIppanKingaku19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtIppanKingaku19.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtIppanKingaku19, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku19.TabIndex = 18
        Me.txtIppanKingaku19.TabStop = False
        Me.txtIppanKingaku19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtIppanKingaku19, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtIppanKingaku12
        '
        CType(Me.txtIppanKingaku12, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtIppanKingaku12, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        CType(Me.txtIppanKingaku12, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtIppanKingaku12, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtIppanKingaku12, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku12.Location = New System.Drawing.Point(216, 341)
        Me.txtIppanKingaku12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku12.Name = "txtIppanKingaku12"
        CType(Me.txtIppanKingaku12, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtIppanKingaku12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtIppanKingaku12.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtIppanKingaku12, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku12.TabIndex = 11
        Me.txtIppanKingaku12.TabStop = False
        Me.txtIppanKingaku12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtIppanKingaku12, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtIppanKingaku11
        '
        CType(Me.txtIppanKingaku11, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtIppanKingaku11, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        CType(Me.txtIppanKingaku11, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtIppanKingaku11, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtIppanKingaku11, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku11.Location = New System.Drawing.Point(216, 311)
        Me.txtIppanKingaku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku11.Name = "txtIppanKingaku11"
        CType(Me.txtIppanKingaku11, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtIppanKingaku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtIppanKingaku11.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtIppanKingaku11, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku11.TabIndex = 10
        Me.txtIppanKingaku11.TabStop = False
        Me.txtIppanKingaku11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtIppanKingaku11, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtIppanKingaku10
        '
        Me.txtIppanKingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtIppanKingaku10, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        CType(Me.txtIppanKingaku10, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtIppanKingaku10, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtIppanKingaku10.Location = New System.Drawing.Point(216, 284)
        Me.txtIppanKingaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku10.Name = "txtIppanKingaku10"
        Me.txtIppanKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtIppanKingaku10.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtIppanKingaku10, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku10.TabIndex = 9
        Me.txtIppanKingaku10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtIppanKingaku10, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtIppanKingaku9
        '
        CType(Me.txtIppanKingaku9, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtIppanKingaku9, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        CType(Me.txtIppanKingaku9, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtIppanKingaku9, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtIppanKingaku9, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku9.Location = New System.Drawing.Point(216, 257)
        Me.txtIppanKingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku9.Name = "txtIppanKingaku9"
        CType(Me.txtIppanKingaku9, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtIppanKingaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtIppanKingaku9.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtIppanKingaku9, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku9.TabIndex = 8
        Me.txtIppanKingaku9.TabStop = False
        Me.txtIppanKingaku9.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtIppanKingaku9, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Center
        Me.JalnorexLine44.Location = New System.Drawing.Point(208, 730)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(201, 31)
        Me.JalnorexLine44.TabIndex = 1351
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.Center
        Me.JalnorexLine43.Location = New System.Drawing.Point(208, 670)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(201, 31)
        Me.JalnorexLine43.TabIndex = 1350
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Center
        Me.JalnorexLine42.Location = New System.Drawing.Point(208, 640)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(201, 31)
        Me.JalnorexLine42.TabIndex = 1349
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Center
        Me.JalnorexLine41.Location = New System.Drawing.Point(208, 616)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLine41.TabIndex = 1348
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Center
        Me.JalnorexLine40.Location = New System.Drawing.Point(208, 587)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(201, 30)
        Me.JalnorexLine40.TabIndex = 1347
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Center
        Me.JalnorexLine39.Location = New System.Drawing.Point(208, 528)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(201, 31)
        Me.JalnorexLine39.TabIndex = 1346
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Center
        Me.JalnorexLine38.Location = New System.Drawing.Point(208, 390)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexLine38.TabIndex = 1345
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Center
        Me.JalnorexLine37.Location = New System.Drawing.Point(208, 336)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(201, 31)
        Me.JalnorexLine37.TabIndex = 1344
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Center
        Me.JalnorexLine36.Location = New System.Drawing.Point(208, 306)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(201, 31)
        Me.JalnorexLine36.TabIndex = 1343
        Me.JalnorexLine36.TabStop = False
        '
        'txtIppanKingaku1
        '
        CType(Me.txtIppanKingaku1, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    End Sub

End Class
