Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz6ShuFuhyo5
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblFhyo5KazeiUriage9x3
        '
        Me.lblFhyo5KazeiUriage9x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage9x3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage9x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage9x3.Location = New System.Drawing.Point(206, 352)
        Me.lblFhyo5KazeiUriage9x3.Name = "lblFhyo5KazeiUriage9x3"
        Me.lblFhyo5KazeiUriage9x3.Size = New System.Drawing.Size(8, 38)
        Me.lblFhyo5KazeiUriage9x3.TabIndex = 743
        Me.lblFhyo5KazeiUriage9x3.Text = ")"
        '
        'lblFhyo5KazeiUriage8x3
        '
        appearance11.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage8x3.Appearance = appearance11
        Me.lblFhyo5KazeiUriage8x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage8x3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage8x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage8x3.Location = New System.Drawing.Point(206, 313)
        Me.lblFhyo5KazeiUriage8x3.Name = "lblFhyo5KazeiUriage8x3"
        Me.lblFhyo5KazeiUriage8x3.Size = New System.Drawing.Size(8, 38)
        Me.lblFhyo5KazeiUriage8x3.TabIndex = 742
        Me.lblFhyo5KazeiUriage8x3.Text = ")"
        '
        'lblFhyo5KazeiUriage7x3
        '
        appearance12.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage7x3.Appearance = appearance12
        Me.lblFhyo5KazeiUriage7x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage7x3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage7x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage7x3.Location = New System.Drawing.Point(206, 274)
        Me.lblFhyo5KazeiUriage7x3.Name = "lblFhyo5KazeiUriage7x3"
        Me.lblFhyo5KazeiUriage7x3.Size = New System.Drawing.Size(8, 38)
        Me.lblFhyo5KazeiUriage7x3.TabIndex = 33
        Me.lblFhyo5KazeiUriage7x3.Text = ")"
        '
        'lblFhyo5KazeiUriage10x1
        '
        appearance13.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage10x1.Appearance = appearance13
        Me.lblFhyo5KazeiUriage10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage10x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage10x1.Location = New System.Drawing.Point(49, 391)
        Me.lblFhyo5KazeiUriage10x1.Name = "lblFhyo5KazeiUriage10x1"
        Me.lblFhyo5KazeiUriage10x1.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage10x1.TabIndex = 53
        Me.lblFhyo5KazeiUriage10x1.Text = "第四種事業("
        '
        'lblFhyo5KazeiUriage9x1
        '
        appearance14.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage9x1.Appearance = appearance14
        Me.lblFhyo5KazeiUriage9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage9x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage9x1.Location = New System.Drawing.Point(49, 352)
        Me.lblFhyo5KazeiUriage9x1.Name = "lblFhyo5KazeiUriage9x1"
        Me.lblFhyo5KazeiUriage9x1.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage9x1.TabIndex = 46
        Me.lblFhyo5KazeiUriage9x1.Text = "第三種事業("
        '
        'lblFhyo5KazeiUriage8x1
        '
        appearance15.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage8x1.Appearance = appearance15
        Me.lblFhyo5KazeiUriage8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage8x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage8x1.Location = New System.Drawing.Point(49, 313)
        Me.lblFhyo5KazeiUriage8x1.Name = "lblFhyo5KazeiUriage8x1"
        Me.lblFhyo5KazeiUriage8x1.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage8x1.TabIndex = 40
        Me.lblFhyo5KazeiUriage8x1.Text = "第二種事業("
        '
        'lblFhyo5KazeiUriage7x1
        '
        appearance16.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage7x1.Appearance = appearance16
        Me.lblFhyo5KazeiUriage7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage7x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage7x1.Location = New System.Drawing.Point(49, 274)
        Me.lblFhyo5KazeiUriage7x1.Name = "lblFhyo5KazeiUriage7x1"
        Me.lblFhyo5KazeiUriage7x1.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage7x1.TabIndex = 33
        Me.lblFhyo5KazeiUriage7x1.Text = "第一種事業("
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = JalnorexLine.LineTypes.Under
        Me.JalnorexLine54.Location = New System.Drawing.Point(48, 390)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(167, 40)
        Me.JalnorexLine54.TabIndex = 741
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine53.LineType = JalnorexLine.LineTypes.Under
        Me.JalnorexLine53.Location = New System.Drawing.Point(48, 351)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(167, 40)
        Me.JalnorexLine53.TabIndex = 740
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.LineType = JalnorexLine.LineTypes.Under
        Me.JalnorexLine52.Location = New System.Drawing.Point(48, 312)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(167, 40)
        Me.JalnorexLine52.TabIndex = 739
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.LineType = JalnorexLine.LineTypes.Under
        Me.JalnorexLine51.Location = New System.Drawing.Point(48, 273)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(167, 40)
        Me.JalnorexLine51.TabIndex = 738
        Me.JalnorexLine51.TabStop = False
        '
        'lblFhyo5KazeiUriage11x1
        '
        appearance17.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage11x1.Appearance = appearance17
        Me.lblFhyo5KazeiUriage11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage11x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage11x1.Location = New System.Drawing.Point(49, 430)
        Me.lblFhyo5KazeiUriage11x1.Name = "lblFhyo5KazeiUriage11x1"
        Me.lblFhyo5KazeiUriage11x1.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage11x1.TabIndex = 60
        Me.lblFhyo5KazeiUriage11x1.Text = "第五種事業("
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.LineType = JalnorexLine.LineTypes.Under
        Me.JalnorexLine50.Location = New System.Drawing.Point(48, 429)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(167, 40)
        Me.JalnorexLine50.TabIndex = 737
        Me.JalnorexLine50.TabStop = False
        '
        'txtFhyo5Shouhizei18
        '
        Me.txtFhyo5Shouhizei18.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Shouhizei18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Shouhizei18.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5Shouhizei18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Shouhizei18.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei18.Location = New System.Drawing.Point(568, 437)
        Me.txtFhyo5Shouhizei18.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Shouhizei18.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Shouhizei18.Name = "txtFhyo5Shouhizei18"
        Me.txtFhyo5Shouhizei18.ReadOnly = True
        Me.txtFhyo5Shouhizei18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Shouhizei18.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Shouhizei18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei18.TabIndex = 22
        Me.txtFhyo5Shouhizei18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Shouhizei18.Value = Nothing
        '
        'txtFhyo5Shouhizei15
        '
        Me.txtFhyo5Shouhizei15.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Shouhizei15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Shouhizei15.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5Shouhizei15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Shouhizei15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei15.Location = New System.Drawing.Point(568, 320)
        Me.txtFhyo5Shouhizei15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Shouhizei15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Shouhizei15.Name = "txtFhyo5Shouhizei15"
        Me.txtFhyo5Shouhizei15.ReadOnly = True
        Me.txtFhyo5Shouhizei15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Shouhizei15.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Shouhizei15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei15.TabIndex = 13
        Me.txtFhyo5Shouhizei15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Shouhizei15.Value = Nothing
        '
        'txtFhyo5Shouhizei14
        '
        Me.txtFhyo5Shouhizei14.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Shouhizei14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Shouhizei14.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5Shouhizei14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Shouhizei14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei14.Location = New System.Drawing.Point(568, 280)
        Me.txtFhyo5Shouhizei14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Shouhizei14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Shouhizei14.Name = "txtFhyo5Shouhizei14"
        Me.txtFhyo5Shouhizei14.ReadOnly = True
        Me.txtFhyo5Shouhizei14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Shouhizei14.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Shouhizei14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei14.TabIndex = 10
        Me.txtFhyo5Shouhizei14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Shouhizei14.Value = Nothing
        '
        'txtFhyo5Shouhizei16
        '
        Me.txtFhyo5Shouhizei16.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Shouhizei16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Shouhizei16.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5Shouhizei16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Shouhizei16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei16.Location = New System.Drawing.Point(568, 360)
        Me.txtFhyo5Shouhizei16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Shouhizei16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Shouhizei16.Name = "txtFhyo5Shouhizei16"
        Me.txtFhyo5Shouhizei16.ReadOnly = True
        Me.txtFhyo5Shouhizei16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Shouhizei16.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Shouhizei16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei16.TabIndex = 16
        Me.txtFhyo5Shouhizei16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Shouhizei16.Value = Nothing
        '
        'txtFhyo5Sanshutsu37Select
        '
        Me.txtFhyo5Sanshutsu37Select.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Sanshutsu37Select.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Sanshutsu37Select.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5Sanshutsu37Select.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtFhyo5Sanshutsu37Select.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFhyo5Sanshutsu37Select.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu37Select.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu37Select.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFhyo5Sanshutsu37Select.Location = New System.Drawing.Point(456, 1092)
        Me.txtFhyo5Sanshutsu37Select.MaxValue = New Decimal(New Integer() {36, 0, 0, 0})
        Me.txtFhyo5Sanshutsu37Select.MinValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.txtFhyo5Sanshutsu37Select.Name = "txtFhyo5Sanshutsu37Select"
        Me.txtFhyo5Sanshutsu37Select.ReadOnly = True
        Me.txtFhyo5Sanshutsu37Select.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Sanshutsu37Select.Size = New System.Drawing.Size(50, 20)
        Me.txtFhyo5Sanshutsu37Select.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu37Select.TabIndex = 44
        Me.txtFhyo5Sanshutsu37Select.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtFhyo5Sanshutsu37Select.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Sanshutsu37Select.Value = Nothing
        '
        'txtFhyo5Kingaku3
        '
        Me.txtFhyo5Kingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Kingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5Kingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5Kingaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Kingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Kingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5Kingaku3.Location = New System.Drawing.Point(568, 87)
        Me.txtFhyo5Kingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Kingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Kingaku3.Name = "txtFhyo5Kingaku3"
        Me.txtFhyo5Kingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Kingaku3.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Kingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Kingaku3.TabIndex = 2
        Me.txtFhyo5Kingaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Kingaku3.Value = Nothing
        '
        'lblKomokuBango18
        '
        appearance18.BorderColor = System.Drawing.Color.Black
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblKomokuBango18.Appearance = appearance18
        Me.lblKomokuBango18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango18.Location = New System.Drawing.Point(535, 429)
        Me.lblKomokuBango18.Name = "lblKomokuBango18"
        Me.lblKomokuBango18.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango18.TabIndex = 70
        Me.lblKomokuBango18.Text = "⑱"
        '
        'txtFhyo5Sanshutsu37
        '
        Me.txtFhyo5Sanshutsu37.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Sanshutsu37.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Sanshutsu37.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5Sanshutsu37.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu37.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu37.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu37.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu37.Location = New System.Drawing.Point(568, 1083)
        Me.txtFhyo5Sanshutsu37.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Sanshutsu37.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Sanshutsu37.Name = "txtFhyo5Sanshutsu37"
        Me.txtFhyo5Sanshutsu37.ReadOnly = True
        Me.txtFhyo5Sanshutsu37.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Sanshutsu37.Size = New System.Drawing.Size(160, 24)
        Me.txtFhyo5Sanshutsu37.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu37.TabIndex = 45
        Me.txtFhyo5Sanshutsu37.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Sanshutsu37.Value = Nothing
        '
        'txtFhyo5Sanshutsu21MinashiKbn
        '
        Me.txtFhyo5Sanshutsu21MinashiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5Sanshutsu21MinashiKbn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5Sanshutsu21MinashiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu21MinashiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu21MinashiKbn.Location = New System.Drawing.Point(174, 618)
        Me.txtFhyo5Sanshutsu21MinashiKbn.Name = "txtFhyo5Sanshutsu21MinashiKbn"
        Me.txtFhyo5Sanshutsu21MinashiKbn.ReadOnly = True
        Me.txtFhyo5Sanshutsu21MinashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Sanshutsu21MinashiKbn.Size = New System.Drawing.Size(41, 20)
        Me.txtFhyo5Sanshutsu21MinashiKbn.TabIndex = 27
        Me.txtFhyo5Sanshutsu21MinashiKbn.TabStop = False
        Me.txtFhyo5Sanshutsu21MinashiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtShiireritsu1
        '
        Me.txtShiireritsu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireritsu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireritsu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireritsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireritsu1.Location = New System.Drawing.Point(150, 174)
        Me.txtShiireritsu1.MaxLength = 4
        Me.txtShiireritsu1.Name = "txtShiireritsu1"
        Me.txtShiireritsu1.ReadOnly = True
        Me.txtShiireritsu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireritsu1.Size = New System.Drawing.Size(41, 20)
        Me.txtShiireritsu1.TabIndex = 4
        Me.txtShiireritsu1.TabStop = False
        Me.txtShiireritsu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKomokuBango26MaruKigo
        '
        Me.lblKomokuBango26MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango26MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango26MaruKigo.IsEllipse = True
        Me.lblKomokuBango26MaruKigo.Location = New System.Drawing.Point(540, 764)
        Me.lblKomokuBango26MaruKigo.Name = "lblKomokuBango26MaruKigo"
        Me.lblKomokuBango26MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango26MaruKigo.TabIndex = 675
        Me.lblKomokuBango26MaruKigo.TabStop = False
        Me.lblKomokuBango26MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango25MaruKigo
        '
        Me.lblKomokuBango25MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango25MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango25MaruKigo.IsEllipse = True
        Me.lblKomokuBango25MaruKigo.Location = New System.Drawing.Point(540, 735)
        Me.lblKomokuBango25MaruKigo.Name = "lblKomokuBango25MaruKigo"
        Me.lblKomokuBango25MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango25MaruKigo.TabIndex = 674
        Me.lblKomokuBango25MaruKigo.TabStop = False
        Me.lblKomokuBango25MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango22MaruKigo
        '
        Me.lblKomokuBango22MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango22MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango22MaruKigo.IsEllipse = True
        Me.lblKomokuBango22MaruKigo.Location = New System.Drawing.Point(540, 648)
        Me.lblKomokuBango22MaruKigo.Name = "lblKomokuBango22MaruKigo"
        Me.lblKomokuBango22MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango22MaruKigo.TabIndex = 671
        Me.lblKomokuBango22MaruKigo.TabStop = False
        Me.lblKomokuBango22MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoshaCase17
        '
        Me.lblJigyoshaCase17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase17.Location = New System.Drawing.Point(3, 867)
        Me.lblJigyoshaCase17.Name = "lblJigyoshaCase17"
        Me.lblJigyoshaCase17.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase17.TabIndex = 736
        Me.lblJigyoshaCase17.Text = "合"
        '
        'lblJigyoshaCase16
        '
        Me.lblJigyoshaCase16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase16.Location = New System.Drawing.Point(3, 835)
        Me.lblJigyoshaCase16.Name = "lblJigyoshaCase16"
        Me.lblJigyoshaCase16.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase16.TabIndex = 735
        Me.lblJigyoshaCase16.Text = "場"
        '
        'lblJigyoshaCase15
        '
        Me.lblJigyoshaCase15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase15.Location = New System.Drawing.Point(3, 803)
        Me.lblJigyoshaCase15.Name = "lblJigyoshaCase15"
        Me.lblJigyoshaCase15.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase15.TabIndex = 734
        Me.lblJigyoshaCase15.Text = "の"
        '
        'lblJigyoshaCase14
        '
        Me.lblJigyoshaCase14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase14.Location = New System.Drawing.Point(3, 771)
        Me.lblJigyoshaCase14.Name = "lblJigyoshaCase14"
        Me.lblJigyoshaCase14.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase14.TabIndex = 733
        Me.lblJigyoshaCase14.Text = "者"
        '
        'lblJigyoshaCase13
        '
        Me.lblJigyoshaCase13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase13.Location = New System.Drawing.Point(3, 739)
        Me.lblJigyoshaCase13.Name = "lblJigyoshaCase13"
        Me.lblJigyoshaCase13.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase13.TabIndex = 732
        Me.lblJigyoshaCase13.Text = "業"
        '
        'lblJigyoshaCase12
        '
        Me.lblJigyoshaCase12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))

    End Sub

End Class
