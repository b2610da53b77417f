Partial Public Class frmShz10PerFuhyo42
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo4_2Kingaku3C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku3C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku3C.Location = New System.Drawing.Point(503, 152)
        Me.txtFhyo4_2Kingaku3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku3C.Name = "txtFhyo4_2Kingaku3C"
        Me.txtFhyo4_2Kingaku3C.ReadOnly = True
        Me.txtFhyo4_2Kingaku3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku3C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku3C.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku3C.TabIndex = 14
        Me.txtFhyo4_2Kingaku3C.TabStop = False
        Me.txtFhyo4_2Kingaku3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku3C.Value = Nothing
        '
        'txtFhyo4_2Kingaku3B
        '
        Me.txtFhyo4_2Kingaku3B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku3B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku3B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku3B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku3B.Location = New System.Drawing.Point(342, 152)
        Me.txtFhyo4_2Kingaku3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku3B.Name = "txtFhyo4_2Kingaku3B"
        Me.txtFhyo4_2Kingaku3B.ReadOnly = True
        Me.txtFhyo4_2Kingaku3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku3B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku3B.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku3B.TabIndex = 13
        Me.txtFhyo4_2Kingaku3B.TabStop = False
        Me.txtFhyo4_2Kingaku3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku3B.Value = Nothing
        '
        'txtFhyo4_2Kingaku3A
        '
        Me.txtFhyo4_2Kingaku3A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku3A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku3A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku3A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku3A.Location = New System.Drawing.Point(181, 152)
        Me.txtFhyo4_2Kingaku3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku3A.Name = "txtFhyo4_2Kingaku3A"
        Me.txtFhyo4_2Kingaku3A.ReadOnly = True
        Me.txtFhyo4_2Kingaku3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku3A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku3A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku3A.TabIndex = 12
        Me.txtFhyo4_2Kingaku3A.TabStop = False
        Me.txtFhyo4_2Kingaku3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku3A.Value = Nothing
        '
        'lblFhyo4_2Kingaku13x3
        '
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Top"
        Me.lblFhyo4_2Kingaku13x3.Appearance = Appearance77
        Me.lblFhyo4_2Kingaku13x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku13x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku13x3.JustifyFull = True
        Me.lblFhyo4_2Kingaku13x3.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku13x3.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku13x3.Location = New System.Drawing.Point(2, 586)
        Me.lblFhyo4_2Kingaku13x3.Name = "lblFhyo4_2Kingaku13x3"
        Me.lblFhyo4_2Kingaku13x3.Size = New System.Drawing.Size(155, 16)
        Me.lblFhyo4_2Kingaku13x3.TabIndex = 870
        Me.lblFhyo4_2Kingaku13x3.Text = "（⑫－⑪）"
        '
        'lblFhyo4_2Kingaku13x1
        '
        Appearance78.TextHAlignAsString = "Center"
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku13x1.Appearance = Appearance78
        Me.lblFhyo4_2Kingaku13x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku13x1.JustifyFull = True
        Me.lblFhyo4_2Kingaku13x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku13x1.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku13x1.Location = New System.Drawing.Point(2, 556)
        Me.lblFhyo4_2Kingaku13x1.Name = "lblFhyo4_2Kingaku13x1"
        Me.lblFhyo4_2Kingaku13x1.Size = New System.Drawing.Size(155, 16)
        Me.lblFhyo4_2Kingaku13x1.TabIndex = 869
        Me.lblFhyo4_2Kingaku13x1.Text = "合計差引地方消費税の"
        '
        'txtFhyo4_2Kingaku5C
        '
        Me.txtFhyo4_2Kingaku5C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_2Kingaku5C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku5C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku5C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku5C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku5C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku5C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku5C.Location = New System.Drawing.Point(503, 234)
        Me.txtFhyo4_2Kingaku5C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku5C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku5C.Name = "txtFhyo4_2Kingaku5C"
        Me.txtFhyo4_2Kingaku5C.ReadOnly = True
        Me.txtFhyo4_2Kingaku5C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku5C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku5C.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku5C.TabIndex = 22
        Me.txtFhyo4_2Kingaku5C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku5C.Value = Nothing
        '
        'YenLabel3
        '
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.YenLabel3.Appearance = Appearance79
        Me.YenLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel3.Location = New System.Drawing.Point(644, 23)
        Me.YenLabel3.Name = "lblYen3"
        Me.YenLabel3.Size = New System.Drawing.Size(16, 15)
        Me.YenLabel3.TabIndex = 868
        Me.YenLabel3.Text = "円"
        '
        'txtFhyo4_2Kingaku5B
        '
        Me.txtFhyo4_2Kingaku5B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_2Kingaku5B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku5B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku5B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku5B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku5B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku5B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku5B.Location = New System.Drawing.Point(342, 234)
        Me.txtFhyo4_2Kingaku5B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku5B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku5B.Name = "txtFhyo4_2Kingaku5B"
        Me.txtFhyo4_2Kingaku5B.ReadOnly = True
        Me.txtFhyo4_2Kingaku5B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku5B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku5B.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku5B.TabIndex = 21
        Me.txtFhyo4_2Kingaku5B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku5B.Value = Nothing
        '
        'txtFhyo4_2Kingaku5A
        '
        Me.txtFhyo4_2Kingaku5A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_2Kingaku5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku5A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku5A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku5A.Location = New System.Drawing.Point(181, 234)
        Me.txtFhyo4_2Kingaku5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku5A.Name = "txtFhyo4_2Kingaku5A"
        Me.txtFhyo4_2Kingaku5A.ReadOnly = True
        Me.txtFhyo4_2Kingaku5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku5A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku5A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku5A.TabIndex = 20
        Me.txtFhyo4_2Kingaku5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku5A.Value = Nothing
        '
        'YenLabel1
        '
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Middle"
        Me.YenLabel1.Appearance = Appearance80
        Me.YenLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel1.Location = New System.Drawing.Point(319, 23)
        Me.YenLabel1.Name = "lblYen1"
        Me.YenLabel1.Size = New System.Drawing.Size(16, 15)
        Me.YenLabel1.TabIndex = 866
        Me.YenLabel1.Text = "円"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine41.Location = New System.Drawing.Point(501, 686)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(162, 42)
        Me.JalnorexLine41.TabIndex = 80
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine40.Location = New System.Drawing.Point(340, 686)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(161, 42)
        Me.JalnorexLine40.TabIndex = 79
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine39.Location = New System.Drawing.Point(180, 686)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(161, 42)
        Me.JalnorexLine39.TabIndex = 78
        Me.JalnorexLine39.TabStop = False
        '
        'txtFhyo4_2Kingaku15X
        '
        Me.txtFhyo4_2Kingaku15X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku15X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku15X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku15X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku15X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku15X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku15X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku15X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku15X.Location = New System.Drawing.Point(664, 654)
        Me.txtFhyo4_2Kingaku15X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku15X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku15X.Name = "txtFhyo4_2Kingaku15X"
        Me.txtFhyo4_2Kingaku15X.ReadOnly = True
        Me.txtFhyo4_2Kingaku15X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku15X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku15X.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku15X.TabIndex = 54
        Me.txtFhyo4_2Kingaku15X.TabStop = False
        Me.txtFhyo4_2Kingaku15X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku15X.Value = Nothing
        '
        'txtFhyo4_2Kingaku15C
        '
        Me.txtFhyo4_2Kingaku15C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku15C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku15C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku15C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku15C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku15C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku15C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku15C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku15C.Location = New System.Drawing.Point(503, 654)
        Me.txtFhyo4_2Kingaku15C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku15C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku15C.Name = "txtFhyo4_2Kingaku15C"
        Me.txtFhyo4_2Kingaku15C.ReadOnly = True
        Me.txtFhyo4_2Kingaku15C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku15C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku15C.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku15C.TabIndex = 53
        Me.txtFhyo4_2Kingaku15C.TabStop = False
        Me.txtFhyo4_2Kingaku15C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku15C.Value = Nothing
        '
        'txtFhyo4_2Kingaku15B
        '
        Me.txtFhyo4_2Kingaku15B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku15B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku15B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku15B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku15B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku15B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku15B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku15B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku15B.Location = New System.Drawing.Point(342, 654)
        Me.txtFhyo4_2Kingaku15B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku15B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku15B.Name = "txtFhyo4_2Kingaku15B"
        Me.txtFhyo4_2Kingaku15B.ReadOnly = True
        Me.txtFhyo4_2Kingaku15B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku15B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku15B.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku15B.TabIndex = 52
        Me.txtFhyo4_2Kingaku15B.TabStop = False
        Me.txtFhyo4_2Kingaku15B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku15B.Value = Nothing
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine38.Location = New System.Drawing.Point(179, 646)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(162, 40)
        Me.JalnorexLine38.TabIndex = 74
        Me.JalnorexLine38.TabStop = False
        '
        'txtFhyo4_2Kingaku14X
        '
        Me.txtFhyo4_2Kingaku14X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku14X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku14X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku14X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku14X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku14X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku14X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku14X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku14X.Location = New System.Drawing.Point(664, 614)
        Me.txtFhyo4_2Kingaku14X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku14X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku14X.Name = "txtFhyo4_2Kingaku14X"
        Me.txtFhyo4_2Kingaku14X.ReadOnly = True
        Me.txtFhyo4_2Kingaku14X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku14X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku14X.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku14X.TabIndex = 51
        Me.txtFhyo4_2Kingaku14X.TabStop = False
        Me.txtFhyo4_2Kingaku14X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku14X.Value = Nothing
        '
        'txtFhyo4_2Kingaku14C
        '
        Me.txtFhyo4_2Kingaku14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku14C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku14C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku14C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku14C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku14C.Location = New System.Drawing.Point(503, 614)
        Me.txtFhyo4_2Kingaku14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku14C.Name = "txtFhyo4_2Kingaku14C"
        Me.txtFhyo4_2Kingaku14C.ReadOnly = True
        Me.txtFhyo4_2Kingaku14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku14C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku14C.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku14C.TabIndex = 50
        Me.txtFhyo4_2Kingaku14C.TabStop = False
        Me.txtFhyo4_2Kingaku14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku14C.Value = Nothing
        '
        'txtFhyo4_2Kingaku14B
        '
        Me.txtFhyo4_2Kingaku14B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku14B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku14B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku14B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku14B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku14B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku14B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku14B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku14B.Location = New System.Drawing.Point(342, 614)
        Me.txtFhyo4_2Kingaku14B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    End Sub
End Class
