Partial Public Class frmShz8PerFuhyo22
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine20.TabIndex = 882
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 575)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine18.TabIndex = 881
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine17.Location = New System.Drawing.Point(0, 534)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine17.TabIndex = 880
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 493)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine16.TabIndex = 879
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 452)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine15.TabIndex = 878
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 411)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine14.TabIndex = 877
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 370)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine13.TabIndex = 876
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 329)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine11.TabIndex = 875
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 288)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine10.TabIndex = 874
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine9.Location = New System.Drawing.Point(0, 247)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine9.TabIndex = 873
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine8.Location = New System.Drawing.Point(0, 206)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine8.TabIndex = 872
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine7.Location = New System.Drawing.Point(0, 165)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine7.TabIndex = 871
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine119.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalNormal
        Me.JalnorexLine119.Location = New System.Drawing.Point(1, 84)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine119.TabIndex = 682
        Me.JalnorexLine119.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 124)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine6.TabIndex = 870
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine5.Location = New System.Drawing.Point(0, 83)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine5.TabIndex = 869
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 40)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(574, 2)
        Me.JalnorexLine4.TabIndex = 868
        Me.JalnorexLine4.TabStop = False
        '
        'txtFhyo22Kingaku1A
        '
        Me.txtFhyo22Kingaku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku1A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo22Kingaku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku1A.Location = New System.Drawing.Point(3, 57)
        Me.txtFhyo22Kingaku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku1A.Name = "txtFhyo22Kingaku1A"
        Me.txtFhyo22Kingaku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku1A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku1A.TabIndex = 3
        Me.txtFhyo22Kingaku1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku1A.Value = Nothing
        '
        'lblYen1
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = appearance4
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
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine49.LineWidth = 2
        Me.JalnorexLine49.Location = New System.Drawing.Point(572, 0)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(2, 987)
        Me.JalnorexLine49.TabIndex = 607
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine141
        '
        Me.JalnorexLine141.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine141.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine141.LineWidth = 2
        Me.JalnorexLine141.Location = New System.Drawing.Point(0, 985)
        Me.JalnorexLine141.Name = "JalnorexLine141"
        Me.JalnorexLine141.Size = New System.Drawing.Size(574, 2)
        Me.JalnorexLine141.TabIndex = 861
        Me.JalnorexLine141.TabStop = False
        '
        'JalnorexLine140
        '
        Me.JalnorexLine140.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine140.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine140.LineWidth = 2
        Me.JalnorexLine140.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine140.Name = "JalnorexLine140"
        Me.JalnorexLine140.Size = New System.Drawing.Size(574, 2)
        Me.JalnorexLine140.TabIndex = 861
        Me.JalnorexLine140.TabStop = False
        '
        'txtFhyo22Kingaku22D
        '
        Me.txtFhyo22Kingaku22D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku22D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku22D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo22Kingaku22D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku22D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku22D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku22D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku22D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku22D.Location = New System.Drawing.Point(432, 953)
        Me.txtFhyo22Kingaku22D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku22D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku22D.Name = "txtFhyo22Kingaku22D"
        Me.txtFhyo22Kingaku22D.ReadOnly = True
        Me.txtFhyo22Kingaku22D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku22D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku22D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku22D.TabIndex = 73
        Me.txtFhyo22Kingaku22D.TabStop = False
        Me.txtFhyo22Kingaku22D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku22D.Value = Nothing
        '
        'txtFhyo22Kingaku21D
        '
        Me.txtFhyo22Kingaku21D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku21D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku21D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo22Kingaku21D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku21D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku21D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku21D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku21D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku21D.Location = New System.Drawing.Point(432, 912)
        Me.txtFhyo22Kingaku21D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku21D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku21D.Name = "txtFhyo22Kingaku21D"
        Me.txtFhyo22Kingaku21D.ReadOnly = True
        Me.txtFhyo22Kingaku21D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku21D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku21D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku21D.TabIndex = 69
        Me.txtFhyo22Kingaku21D.TabStop = False
        Me.txtFhyo22Kingaku21D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku21D.Value = Nothing
        '
        'txtFhyo22Kingaku20D
        '
        Me.txtFhyo22Kingaku20D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku20D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku20D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo22Kingaku20D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku20D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku20D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku20D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku20D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku20D.Location = New System.Drawing.Point(432, 871)
        Me.txtFhyo22Kingaku20D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku20D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku20D.Name = "txtFhyo22Kingaku20D"
        Me.txtFhyo22Kingaku20D.ReadOnly = True
        Me.txtFhyo22Kingaku20D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku20D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku20D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku20D.TabIndex = 65
        Me.txtFhyo22Kingaku20D.TabStop = False
        Me.txtFhyo22Kingaku20D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku20D.Value = Nothing
        '
        'txtFhyo22Kingaku19D
        '
        Me.txtFhyo22Kingaku19D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku19D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku19D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo22Kingaku19D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku19D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku19D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku19D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku19D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku19D.Location = New System.Drawing.Point(432, 830)
        Me.txtFhyo22Kingaku19D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku19D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku19D.Name = "txtFhyo22Kingaku19D"
        Me.txtFhyo22Kingaku19D.ReadOnly = True
        Me.txtFhyo22Kingaku19D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku19D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku19D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku19D.TabIndex = 61
        Me.txtFhyo22Kingaku19D.TabStop = False
        Me.txtFhyo22Kingaku19D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku19D.Value = Nothing
        '
        'txtFhyo22Kingaku18D
        '
        Me.txtFhyo22Kingaku18D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku18D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku18D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo22Kingaku18D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku18D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku18D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku18D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku18D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku18D.Location = New System.Drawing.Point(432, 789)
        Me.txtFhyo22Kingaku18D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku18D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku18D.Name = "txtFhyo22Kingaku18D"
        Me.txtFhyo22Kingaku18D.ReadOnly = True
        Me.txtFhyo22Kingaku18D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku18D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku18D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku18D.TabIndex = 57
        Me.txtFhyo22Kingaku18D.TabStop = False
        Me.txtFhyo22Kingaku18D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku18D.Value = Nothing
        '
        'txtFhyo22Kingaku17D
        '
        Me.txtFhyo22Kingaku17D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku17D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku17D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo22Kingaku17D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku17D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku17D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku17D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku17D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku17D.Location = New System.Drawing.Point(432, 748)
        Me.txtFhyo22Kingaku17D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku17D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku17D.Name = "txtFhyo22Kingaku17D"
        Me.txtFhyo22Kingaku17D.ReadOnly = True
        Me.txtFhyo22Kingaku17D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku17D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku17D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku17D.TabIndex = 53
        Me.txtFhyo22Kingaku17D.TabStop = False
        Me.txtFhyo22Kingaku17D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku17D.Value = Nothing
        '
        'txtFhyo22Kingaku16D
        '
        Me.txtFhyo22Kingaku16D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku16D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku16D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo22Kingaku16D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku16D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku16D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku16D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku16D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku16D.Location = New System.Drawing.Point(432, 707)
        Me.txtFhyo22Kingaku16D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku16D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku16D.Name = "txtFhyo22Kingaku16D"
        Me.txtFhyo22Kingaku16D.ReadOnly = True
        Me.txtFhyo22Kingaku16D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku16D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku16D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku16D.TabIndex = 49
        Me.txtFhyo22Kingaku16D.TabStop = False
        Me.txtFhyo22Kingaku16D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku16D.Value = Nothing
        '
        'txtFhyo22Kingaku15D
        '
        Me.txtFhyo22Kingaku15D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku15D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku15D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo22Kingaku15D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku15D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku15D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku15D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku15D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku15D.Location = New System.Drawing.Point(432, 666)
        Me.txtFhyo22Kingaku15D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku15D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku15D.Name = "txtFhyo22Kingaku15D"
        Me.txtFhyo22Kingaku15D.ReadOnly = True
        Me.txtFhyo22Kingaku15D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku15D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku15D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku15D.TabIndex = 45
        Me.txtFhyo22Kingaku15D.TabStop = False
        Me.txtFhyo22Kingaku15D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku15D.Value = Nothing
        '
        'txtFhyo22Kingaku14D
        '
        Me.txtFhyo22Kingaku14D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku14D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku14D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo22Kingaku14D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku14D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku14D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku14D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku14D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku14D.Location = New System.Drawing.Point(432, 625)
        Me.txtFhyo22Kingaku14D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku14D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku14D.Name = "txtFhyo22Kingaku14D"
        Me.txtFhyo22Kingaku14D.ReadOnly = True
        Me.txtFhyo22Kingaku14D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku14D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku14D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku14D.TabIndex = 41
        Me.txtFhyo22Kingaku14D.TabStop = False
        Me.txtFhyo22Kingaku14D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku14D.Value = Nothing
        '
        'txtFhyo22Kingaku13D
        '
        Me.txtFhyo22Kingaku13D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

End Class
