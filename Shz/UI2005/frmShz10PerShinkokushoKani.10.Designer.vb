Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmShz10PerShinkokushoKani

    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKaniKingaku5x1
        '
        Me.lblKaniKingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku5x1.JustifyFull = True
        Me.lblKaniKingaku5x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku5x1.JustifyPaddingRight = 5
        Me.lblKaniKingaku5x1.Location = New System.Drawing.Point(28, 139)
        Me.lblKaniKingaku5x1.Name = "lblKaniKingaku5x1"
        Me.lblKaniKingaku5x1.Size = New System.Drawing.Size(156, 15)
        Me.lblKaniKingaku5x1.TabIndex = 1197
        Me.lblKaniKingaku5x1.Text = "返還等対価"
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine67.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine67.Location = New System.Drawing.Point(27, 138)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(158, 31)
        Me.JalnorexLine67.TabIndex = 1358
        Me.JalnorexLine67.TabStop = False
        '
        'txtKaniKingaku18
        '
        Me.txtKaniKingaku18.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku18.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtKaniKingaku18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku18.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku18.Location = New System.Drawing.Point(216, 521)
        Me.txtKaniKingaku18.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku18.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku18.Name = "txtKaniKingaku18"
        Me.txtKaniKingaku18.ReadOnly = True
        Me.txtKaniKingaku18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku18.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku18.TabIndex = 17
        Me.txtKaniKingaku18.Value = Nothing
        '
        'txtKaniKingaku17
        '
        Me.txtKaniKingaku17.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku17.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtKaniKingaku17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku17.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku17.Location = New System.Drawing.Point(216, 491)
        Me.txtKaniKingaku17.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku17.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku17.Name = "txtKaniKingaku17"
        Me.txtKaniKingaku17.ReadOnly = True
        Me.txtKaniKingaku17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku17.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku17.TabIndex = 16
        Me.txtKaniKingaku17.Value = Nothing
        '
        'txtKaniKingaku5
        '
        Me.txtKaniKingaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtKaniKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku5.Location = New System.Drawing.Point(216, 143)
        Me.txtKaniKingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku5.Name = "txtKaniKingaku5"
        Me.txtKaniKingaku5.ReadOnly = True
        Me.txtKaniKingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku5.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku5.TabIndex = 4
        Me.txtKaniKingaku5.Value = Nothing
        '
        'txtKaniKingaku23
        '
        Me.txtKaniKingaku23.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku23.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtKaniKingaku23.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku23.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku23.Location = New System.Drawing.Point(216, 663)
        Me.txtKaniKingaku23.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku23.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku23.Name = "txtKaniKingaku23"
        Me.txtKaniKingaku23.ReadOnly = True
        Me.txtKaniKingaku23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku23.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku23.TabIndex = 22
        Me.txtKaniKingaku23.TabStop = False
        Me.txtKaniKingaku23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaniKingaku23.Value = Nothing
        '
        'txtKaniKingaku20
        '
        Me.txtKaniKingaku20.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku20.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtKaniKingaku20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku20.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku20.Location = New System.Drawing.Point(216, 580)
        Me.txtKaniKingaku20.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku20.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku20.Name = "txtKaniKingaku20"
        Me.txtKaniKingaku20.ReadOnly = True
        Me.txtKaniKingaku20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku20.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku20.TabIndex = 19
        Me.txtKaniKingaku20.TabStop = False
        Me.txtKaniKingaku20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaniKingaku20.Value = Nothing
        '
        'txtKaniKingaku22
        '
        Me.txtKaniKingaku22.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku22.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtKaniKingaku22.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku22.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku22.Location = New System.Drawing.Point(216, 633)
        Me.txtKaniKingaku22.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku22.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku22.Name = "txtKaniKingaku22"
        Me.txtKaniKingaku22.ReadOnly = True
        Me.txtKaniKingaku22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku22.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku22.TabIndex = 21
        Me.txtKaniKingaku22.TabStop = False
        Me.txtKaniKingaku22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaniKingaku22.Value = Nothing
        '
        'txtKaniKingaku25
        '
        Me.txtKaniKingaku25.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku25.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtKaniKingaku25.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku25.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku25.Location = New System.Drawing.Point(216, 723)
        Me.txtKaniKingaku25.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku25.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku25.Name = "txtKaniKingaku25"
        Me.txtKaniKingaku25.ReadOnly = True
        Me.txtKaniKingaku25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku25.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku25.TabIndex = 24
        Me.txtKaniKingaku25.TabStop = False
        Me.txtKaniKingaku25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaniKingaku25.Value = Nothing
        '
        'txtKaniKingaku14
        '
        Me.txtKaniKingaku14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku14.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtKaniKingaku14.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku14.Location = New System.Drawing.Point(216, 392)
        Me.txtKaniKingaku14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku14.Name = "txtKaniKingaku14"
        Me.txtKaniKingaku14.ReadOnly = True
        Me.txtKaniKingaku14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku14.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku14.TabIndex = 13
        Me.txtKaniKingaku14.TabStop = False
        Me.txtKaniKingaku14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaniKingaku14.Value = Nothing
        '
        'txtKaniKingaku16
        '
        Me.txtKaniKingaku16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku16.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtKaniKingaku16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku16.Location = New System.Drawing.Point(216, 440)
        Me.txtKaniKingaku16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku16.Name = "txtKaniKingaku16"
        Me.txtKaniKingaku16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku16.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku16.TabIndex = 15
        Me.txtKaniKingaku16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaniKingaku16.Value = Nothing
        '
        'lblKaniKingaku16x1
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku16x1.Appearance = Appearance1
        Me.lblKaniKingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku16x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku16x1.JustifyFull = True
        Me.lblKaniKingaku16x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku16x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku16x1.Location = New System.Drawing.Point(5, 438)
        Me.lblKaniKingaku16x1.Name = "lblKaniKingaku16x1"
        Me.lblKaniKingaku16x1.Size = New System.Drawing.Size(180, 25)
        Me.lblKaniKingaku16x1.TabIndex = 1357
        Me.lblKaniKingaku16x1.Text = "基準期間の課税売上高"
        '
        'lblKaniKingaku15x1
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku15x1.Appearance = Appearance2
        Me.lblKaniKingaku15x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku15x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku15x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku15x1.JustifyFull = True
        Me.lblKaniKingaku15x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku15x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku15x1.Location = New System.Drawing.Point(5, 414)
        Me.lblKaniKingaku15x1.Name = "lblKaniKingaku15x1"
        Me.lblKaniKingaku15x1.Size = New System.Drawing.Size(180, 25)
        Me.lblKaniKingaku15x1.TabIndex = 1356
        Me.lblKaniKingaku15x1.Text = "この課税期間の課税売上高"
        '
        'txtKaniKingaku21
        '
        Me.txtKaniKingaku21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku21.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtKaniKingaku21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku21.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku21.Location = New System.Drawing.Point(216, 606)
        Me.txtKaniKingaku21.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku21.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku21.Name = "txtKaniKingaku21"
        Me.txtKaniKingaku21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku21.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku21.TabIndex = 20
        Me.txtKaniKingaku21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaniKingaku21.Value = Nothing
        '
        'txtKaniKingaku12
        '
        Me.txtKaniKingaku12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku12.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtKaniKingaku12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku12.Location = New System.Drawing.Point(216, 341)
        Me.txtKaniKingaku12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku12.Name = "txtKaniKingaku12"
        Me.txtKaniKingaku12.ReadOnly = True
        Me.txtKaniKingaku12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku12.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku12.TabIndex = 11
        Me.txtKaniKingaku12.TabStop = False
        Me.txtKaniKingaku12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaniKingaku12.Value = Nothing
        '
        'txtKaniKingaku11
        '
        Me.txtKaniKingaku11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku11.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtKaniKingaku11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku11.Location = New System.Drawing.Point(216, 311)
        Me.txtKaniKingaku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku11.Name = "txtKaniKingaku11"
        Me.txtKaniKingaku11.ReadOnly = True
        Me.txtKaniKingaku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku11.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku11.TabIndex = 10
        Me.txtKaniKingaku11.TabStop = False
        Me.txtKaniKingaku11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaniKingaku11.Value = Nothing
        '
        'txtKaniKingaku10
        '
        Me.txtKaniKingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku10.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtKaniKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaniKingaku10.Location = New System.Drawing.Point(216, 284)
        Me.txtKaniKingaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku10.Name = "txtKaniKingaku10"
        Me.txtKaniKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NoAction, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku10.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku10.TabIndex = 9
        Me.txtKaniKingaku10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaniKingaku10.Value = Nothing
        '
        'txtKaniKingaku9
        '
        Me.txtKaniKingaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku9.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
    End Sub

End Class
