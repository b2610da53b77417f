Partial Public Class frmShzVR051Fuhyo22
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''InitializeComponent メソッド
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR051Fuhyo22))
        '
        'txtFhyo2_2Kingaku16A
        '
        Me.txtFhyo2_2Kingaku16A.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku16A.Location = New System.Drawing.Point(3, 666)
        Me.txtFhyo2_2Kingaku16A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku16A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku16A.Name = "txtFhyo2_2Kingaku16A"
        Me.txtFhyo2_2Kingaku16A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtFhyo2_2Kingaku16A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku16A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku16A.TabIndex = 29
        Me.txtFhyo2_2Kingaku16A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku16A.Value = Nothing
        '
        'txtFhyo2_2Kingaku10A
        '
        Me.txtFhyo2_2Kingaku10A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_2Kingaku10A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku10A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDescendantBeforeValue
        Me.txtFhyo2_2Kingaku10A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku10A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku10A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku10A.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku10A.Location = New System.Drawing.Point(3, 420)
        Me.txtFhyo2_2Kingaku10A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku10A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku10A.Name = "txtFhyo2_2Kingaku10A"
        Me.txtFhyo2_2Kingaku10A.ReadOnly = True
        Me.txtFhyo2_2Kingaku10A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtFhyo2_2Kingaku10A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku10A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku10A.TabIndex = 11
        Me.txtFhyo2_2Kingaku10A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku10A.Value = Nothing
        '
        'txtFhyo2_2Kingaku22A
        '
        Me.txtFhyo2_2Kingaku22A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku22A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku22A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDescendantBeforeValue
        Me.txtFhyo2_2Kingaku22A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku22A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku22A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku22A.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku22A.Location = New System.Drawing.Point(3, 912)
        Me.txtFhyo2_2Kingaku22A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku22A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku22A.Name = "txtFhyo2_2Kingaku22A"
        Me.txtFhyo2_2Kingaku22A.ReadOnly = True
        Me.txtFhyo2_2Kingaku22A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtFhyo2_2Kingaku22A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku22A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku22A.TabIndex = 53
        Me.txtFhyo2_2Kingaku22A.TabStop = False
        Me.txtFhyo2_2Kingaku22A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku22A.Value = Nothing
        '
        'txtFhyo2_2Kingaku21A
        '
        Me.txtFhyo2_2Kingaku21A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku21A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku21A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDescendantBeforeValue
        Me.txtFhyo2_2Kingaku21A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku21A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku21A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku21A.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku21A.Location = New System.Drawing.Point(3, 871)
        Me.txtFhyo2_2Kingaku21A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku21A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku21A.Name = "txtFhyo2_2Kingaku21A"
        Me.txtFhyo2_2Kingaku21A.ReadOnly = True
        Me.txtFhyo2_2Kingaku21A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtFhyo2_2Kingaku21A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku21A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku21A.TabIndex = 49
        Me.txtFhyo2_2Kingaku21A.TabStop = False
        Me.txtFhyo2_2Kingaku21A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku21A.Value = Nothing
        '
        'txtFhyo2_2Kingaku17A
        '
        Me.txtFhyo2_2Kingaku17A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku17A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku17A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDescendantBeforeValue
        Me.txtFhyo2_2Kingaku17A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku17A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku17A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku17A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku17A.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku17A.Location = New System.Drawing.Point(3, 707)
        Me.txtFhyo2_2Kingaku17A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku17A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku17A.Name = "txtFhyo2_2Kingaku17A"
        Me.txtFhyo2_2Kingaku17A.ReadOnly = True
        Me.txtFhyo2_2Kingaku17A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtFhyo2_2Kingaku17A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku17A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku17A.TabIndex = 33
        Me.txtFhyo2_2Kingaku17A.TabStop = False
        Me.txtFhyo2_2Kingaku17A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku17A.Value = Nothing
        '
        'txtFhyo2_2Kingaku18A
        '
        Me.txtFhyo2_2Kingaku18A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku18A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku18A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDescendantBeforeValue
        Me.txtFhyo2_2Kingaku18A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku18A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku18A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku18A.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku18A.Location = New System.Drawing.Point(3, 748)
        Me.txtFhyo2_2Kingaku18A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku18A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku18A.Name = "txtFhyo2_2Kingaku18A"
        Me.txtFhyo2_2Kingaku18A.ReadOnly = True
        Me.txtFhyo2_2Kingaku18A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtFhyo2_2Kingaku18A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku18A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku18A.TabIndex = 37
        Me.txtFhyo2_2Kingaku18A.TabStop = False
        Me.txtFhyo2_2Kingaku18A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku18A.Value = Nothing
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine31.Location = New System.Drawing.Point(143, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 1192)
        Me.JalnorexLine31.TabIndex = 891
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine32.Location = New System.Drawing.Point(286, 0)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 1192)
        Me.JalnorexLine32.TabIndex = 892
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine33.Location = New System.Drawing.Point(429, 0)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(1, 1192)
        Me.JalnorexLine33.TabIndex = 893
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine119.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine119.Location = New System.Drawing.Point(2, 83)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine119.TabIndex = 682
        Me.JalnorexLine119.TabStop = False
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine126.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine126.Location = New System.Drawing.Point(145, 83)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine126.TabIndex = 689
        Me.JalnorexLine126.TabStop = False
        '
        'JalnorexLine133
        '
        Me.JalnorexLine133.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine133.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine133.Location = New System.Drawing.Point(288, 83)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine133.TabIndex = 715
        Me.JalnorexLine133.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine56.Location = New System.Drawing.Point(431, 83)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine56.TabIndex = 904
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine120.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine120.Location = New System.Drawing.Point(2, 124)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine120.TabIndex = 683
        Me.JalnorexLine120.TabStop = False
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine127.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine127.Location = New System.Drawing.Point(145, 124)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine127.TabIndex = 690
        Me.JalnorexLine127.TabStop = False
        '
        'JalnorexLine134
        '
        Me.JalnorexLine134.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine134.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine134.Location = New System.Drawing.Point(288, 124)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine134.TabIndex = 716
        Me.JalnorexLine134.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine59.Location = New System.Drawing.Point(431, 124)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine59.TabIndex = 905
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine121.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine121.Location = New System.Drawing.Point(2, 165)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine121.TabIndex = 684
        Me.JalnorexLine121.TabStop = False
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine128.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine128.Location = New System.Drawing.Point(145, 165)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine128.TabIndex = 691
        Me.JalnorexLine128.TabStop = False
        '
        'JalnorexLine135
        '
        Me.JalnorexLine135.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine135.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine135.Location = New System.Drawing.Point(288, 165)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine135.TabIndex = 717
        Me.JalnorexLine135.TabStop = False
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine122.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine122.Location = New System.Drawing.Point(2, 206)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine122.TabIndex = 685
        Me.JalnorexLine122.TabStop = False
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine129.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine129.Location = New System.Drawing.Point(145, 206)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine129.TabIndex = 692
        Me.JalnorexLine129.TabStop = False
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine136.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine136.Location = New System.Drawing.Point(288, 206)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine136.TabIndex = 718
        Me.JalnorexLine136.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine64.Location = New System.Drawing.Point(431, 206)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine64.TabIndex = 906
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine123.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine123.Location = New System.Drawing.Point(2, 247)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine123.TabIndex = 686
        Me.JalnorexLine123.TabStop = False
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine130.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine130.Location = New System.Drawing.Point(145, 247)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine130.TabIndex = 693
        Me.JalnorexLine130.TabStop = False
        '
        'JalnorexLine137
        '
        Me.JalnorexLine137.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine137.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine137.Location = New System.Drawing.Point(288, 247)
        Me.JalnorexLine137.Name = "JalnorexLine137"
        Me.JalnorexLine137.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine137.TabIndex = 719
        Me.JalnorexLine137.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine74.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine74.Location = New System.Drawing.Point(431, 247)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine74.TabIndex = 907
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine124.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine124.Location = New System.Drawing.Point(2, 288)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine124.TabIndex = 687
        Me.JalnorexLine124.TabStop = False
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine131.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine131.Location = New System.Drawing.Point(145, 288)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine131.TabIndex = 694
        Me.JalnorexLine131.TabStop = False
        '
        'JalnorexLine138
        '
        Me.JalnorexLine138.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine138.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine138.Location = New System.Drawing.Point(288, 288)
        Me.JalnorexLine138.Name = "JalnorexLine138"
        Me.JalnorexLine138.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine138.TabIndex = 720
        Me.JalnorexLine138.TabStop = False
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine125.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine125.Location = New System.Drawing.Point(2, 329)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine125.TabIndex = 688
        Me.JalnorexLine125.TabStop = False
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine132.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine132.Location = New System.Drawing.Point(145, 329)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine132.TabIndex = 695
        Me.JalnorexLine132.TabStop = False
        '
        'JalnorexLine139
        '
        Me.JalnorexLine139.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine139.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine139.Location = New System.Drawing.Point(288, 329)
        Me.JalnorexLine139.Name = "JalnorexLine139"
        Me.JalnorexLine139.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine139.TabIndex = 721
        Me.JalnorexLine139.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine70.Location = New System.Drawing.Point(2, 534)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine70.TabIndex = 899
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine72.Location = New System.Drawing.Point(145, 534)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine72.TabIndex = 901
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine71.Location = New System.Drawing.Point(2, 575)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine71.TabIndex = 900
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine73.Location = New System.Drawing.Point(145, 575)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine73.TabIndex = 902
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine75.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine75.Location = New System.Drawing.Point(2, 616)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine75.TabIndex = 909
        Me.JalnorexLine75.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine76.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine76.Location = New System.Drawing.Point(145, 616)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine76.TabIndex = 910
        Me.JalnorexLine76.TabStop = False
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"

    End Sub

End Class
