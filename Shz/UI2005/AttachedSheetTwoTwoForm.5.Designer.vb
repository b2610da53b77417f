Partial Public Class frmShz10PerFuhyo22
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim JalnorexAppearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo2_2Kingaku1A
        '
        Me.txtFhyo2_2Kingaku1A.Value = Nothing
        JalnorexAppearance121.TextHAlignAsString = "Center"
        JalnorexAppearance121.TextVAlignAsString = "Middle"
        '
        'lblYen1
        '
        Me.lblYen1.Appearance = JalnorexAppearance121
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(126, 43)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(16, 15)
        Me.lblYen1.TabIndex = 867
        Me.lblYen1.Text = "円"
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine49.LineWidth = 2
        Me.JalnorexLine49.Location = New System.Drawing.Point(572, 0)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(2, 1069)
        Me.JalnorexLine49.TabIndex = 607
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine141
        '
        Me.JalnorexLine141.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine141.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine141.LineWidth = 2
        Me.JalnorexLine141.Location = New System.Drawing.Point(0, 1067)
        Me.JalnorexLine141.Name = "JalnorexLine141"
        Me.JalnorexLine141.Size = New System.Drawing.Size(574, 2)
        Me.JalnorexLine141.TabIndex = 861
        Me.JalnorexLine141.TabStop = False
        '
        'JalnorexLine140
        '
        Me.JalnorexLine140.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine140.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine140.LineWidth = 2
        Me.JalnorexLine140.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine140.Name = "JalnorexLine140"
        Me.JalnorexLine140.Size = New System.Drawing.Size(574, 2)
        Me.JalnorexLine140.TabIndex = 861
        Me.JalnorexLine140.TabStop = False
        '
        'txtFhyo2_2Kingaku25X
        '
        Me.txtFhyo2_2Kingaku25X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku25X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku25X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtFhyo2_2Kingaku25X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku25X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku25X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku25X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku25X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku25X.Location = New System.Drawing.Point(432, 1035)
        Me.txtFhyo2_2Kingaku25X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku25X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku25X.Name = "txtFhyo2_2Kingaku25X"
        Me.txtFhyo2_2Kingaku25X.ReadOnly = True
        Me.txtFhyo2_2Kingaku25X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku25X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku25X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku25X.TabIndex = 68
        Me.txtFhyo2_2Kingaku25X.TabStop = False
        Me.txtFhyo2_2Kingaku25X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku25X.Value = Nothing
        '
        'txtFhyo2_2Kingaku24X
        '
        Me.txtFhyo2_2Kingaku24X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku24X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku24X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtFhyo2_2Kingaku24X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku24X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku24X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku24X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku24X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku24X.Location = New System.Drawing.Point(432, 994)
        Me.txtFhyo2_2Kingaku24X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku24X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku24X.Name = "txtFhyo2_2Kingaku24X"
        Me.txtFhyo2_2Kingaku24X.ReadOnly = True
        Me.txtFhyo2_2Kingaku24X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku24X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku24X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku24X.TabIndex = 64
        Me.txtFhyo2_2Kingaku24X.TabStop = False
        Me.txtFhyo2_2Kingaku24X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku24X.Value = Nothing
        '
        'txtFhyo2_2Kingaku23X
        '
        Me.txtFhyo2_2Kingaku23X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku23X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku23X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtFhyo2_2Kingaku23X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku23X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku23X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku23X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku23X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku23X.Location = New System.Drawing.Point(432, 953)
        Me.txtFhyo2_2Kingaku23X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku23X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku23X.Name = "txtFhyo2_2Kingaku23X"
        Me.txtFhyo2_2Kingaku23X.ReadOnly = True
        Me.txtFhyo2_2Kingaku23X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku23X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku23X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku23X.TabIndex = 60
        Me.txtFhyo2_2Kingaku23X.TabStop = False
        Me.txtFhyo2_2Kingaku23X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku23X.Value = Nothing
        '
        'txtFhyo2_2Kingaku22X
        '
        Me.txtFhyo2_2Kingaku22X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku22X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku22X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtFhyo2_2Kingaku22X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku22X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku22X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku22X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku22X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku22X.Location = New System.Drawing.Point(432, 912)
        Me.txtFhyo2_2Kingaku22X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku22X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku22X.Name = "txtFhyo2_2Kingaku22X"
        Me.txtFhyo2_2Kingaku22X.ReadOnly = True
        Me.txtFhyo2_2Kingaku22X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku22X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku22X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku22X.TabIndex = 56
        Me.txtFhyo2_2Kingaku22X.TabStop = False
        Me.txtFhyo2_2Kingaku22X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku22X.Value = Nothing
        '
        'txtFhyo2_2Kingaku21X
        '
        Me.txtFhyo2_2Kingaku21X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku21X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku21X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtFhyo2_2Kingaku21X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku21X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku21X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku21X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku21X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku21X.Location = New System.Drawing.Point(432, 871)
        Me.txtFhyo2_2Kingaku21X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku21X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku21X.Name = "txtFhyo2_2Kingaku21X"
        Me.txtFhyo2_2Kingaku21X.ReadOnly = True
        Me.txtFhyo2_2Kingaku21X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku21X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku21X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku21X.TabIndex = 52
        Me.txtFhyo2_2Kingaku21X.TabStop = False
        Me.txtFhyo2_2Kingaku21X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku21X.Value = Nothing
        '
        'txtFhyo2_2Kingaku20X
        '
        Me.txtFhyo2_2Kingaku20X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku20X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku20X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtFhyo2_2Kingaku20X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku20X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku20X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku20X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku20X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku20X.Location = New System.Drawing.Point(432, 830)
        Me.txtFhyo2_2Kingaku20X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku20X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku20X.Name = "txtFhyo2_2Kingaku20X"
        Me.txtFhyo2_2Kingaku20X.ReadOnly = True
        Me.txtFhyo2_2Kingaku20X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku20X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku20X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku20X.TabIndex = 48
        Me.txtFhyo2_2Kingaku20X.TabStop = False
        Me.txtFhyo2_2Kingaku20X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku20X.Value = Nothing
        '
        'txtFhyo2_2Kingaku19X
        '
        Me.txtFhyo2_2Kingaku19X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku19X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku19X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtFhyo2_2Kingaku19X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku19X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku19X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku19X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku19X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku19X.Location = New System.Drawing.Point(432, 789)
        Me.txtFhyo2_2Kingaku19X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku19X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku19X.Name = "txtFhyo2_2Kingaku19X"
        Me.txtFhyo2_2Kingaku19X.ReadOnly = True
        Me.txtFhyo2_2Kingaku19X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku19X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku19X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku19X.TabIndex = 44
        Me.txtFhyo2_2Kingaku19X.TabStop = False
        Me.txtFhyo2_2Kingaku19X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku19X.Value = Nothing
        '
        'txtFhyo2_2Kingaku18X
        '
        Me.txtFhyo2_2Kingaku18X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku18X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku18X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtFhyo2_2Kingaku18X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku18X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku18X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku18X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku18X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku18X.Location = New System.Drawing.Point(432, 748)
        Me.txtFhyo2_2Kingaku18X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku18X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku18X.Name = "txtFhyo2_2Kingaku18X"
        Me.txtFhyo2_2Kingaku18X.ReadOnly = True
        Me.txtFhyo2_2Kingaku18X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku18X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku18X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku18X.TabIndex = 40
        Me.txtFhyo2_2Kingaku18X.TabStop = False
        Me.txtFhyo2_2Kingaku18X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku18X.Value = Nothing
        '
        'txtFhyo2_2Kingaku17X
        '
        Me.txtFhyo2_2Kingaku17X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku17X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku17X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtFhyo2_2Kingaku17X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku17X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku17X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku17X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku17X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku17X.Location = New System.Drawing.Point(432, 707)
        Me.txtFhyo2_2Kingaku17X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku17X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku17X.Name = "txtFhyo2_2Kingaku17X"
        Me.txtFhyo2_2Kingaku17X.ReadOnly = True
        Me.txtFhyo2_2Kingaku17X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku17X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku17X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku17X.TabIndex = 36
        Me.txtFhyo2_2Kingaku17X.TabStop = False
        Me.txtFhyo2_2Kingaku17X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku17X.Value = Nothing
        '
        'txtFhyo2_2Kingaku16X
        '
        Me.txtFhyo2_2Kingaku16X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku16X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku16X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtFhyo2_2Kingaku16X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku16X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku16X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku16X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku16X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku16X.Location = New System.Drawing.Point(432, 666)
        Me.txtFhyo2_2Kingaku16X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku16X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku16X.Name = "txtFhyo2_2Kingaku16X"
        Me.txtFhyo2_2Kingaku16X.ReadOnly = True
        Me.txtFhyo2_2Kingaku16X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku16X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku16X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku16X.TabIndex = 32
        Me.txtFhyo2_2Kingaku16X.TabStop = False
        Me.txtFhyo2_2Kingaku16X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku16X.Value = Nothing
        '
        'txtFhyo2_2Kingaku15X
        '
        Me.txtFhyo2_2Kingaku15X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku15X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku15X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtFhyo2_2Kingaku15X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku15X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku15X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku15X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku15X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku15X.Location = New System.Drawing.Point(432, 625)
        Me.txtFhyo2_2Kingaku15X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku15X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku15X.Name = "txtFhyo2_2Kingaku15X"
        Me.txtFhyo2_2Kingaku15X.ReadOnly = True
        Me.txtFhyo2_2Kingaku15X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku15X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku15X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku15X.TabIndex = 28
        Me.txtFhyo2_2Kingaku15X.TabStop = False
        Me.txtFhyo2_2Kingaku15X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku15X.Value = Nothing
        '
        'txtFhyo2_2Kingaku14X
        '
        Me.txtFhyo2_2Kingaku14X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku14X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku14X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtFhyo2_2Kingaku14X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku14X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku14X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku14X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku14X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku14X.Location = New System.Drawing.Point(432, 584)
        Me.txtFhyo2_2Kingaku14X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku14X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku14X.Name = "txtFhyo2_2Kingaku14X"
        Me.txtFhyo2_2Kingaku14X.ReadOnly = True
        Me.txtFhyo2_2Kingaku14X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.WeakArithmetic, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku14X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku14X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku14X.TabIndex = 24
        Me.txtFhyo2_2Kingaku14X.TabStop = False
        Me.txtFhyo2_2Kingaku14X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku14X.Value = Nothing
        '
        'txtFhyo2_2Kingaku13X
        '
        Me.txtFhyo2_2Kingaku13X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku13X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku13X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtFhyo2_2Kingaku13X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku13X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku13X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku13X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku13X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku13X.Location = New System.Drawing.Point(432, 543)
        Me.txtFhyo2_2Kingaku13X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku13X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku13X.Name = "txtFhyo2_2Kingaku13X"
        Me.txtFhyo2_2Kingaku13X.ReadOnly = True
    End Sub

End Class
