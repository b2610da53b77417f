Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Framework.Common.Utility
Imports Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.Framework.Common.Message
Imports Jalnorex.Ixvorio.Common.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Partial Public Class frmShz10PerKazeiNogyo
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'lblNogyoKazei22x3
        '
        Me.lblNogyoKazei22x3.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei22x3.TabIndex = 1096
        Me.lblNogyoKazei22x3.TabStop = False
        Me.lblNogyoKazei22x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei22x2
        '
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance137.TextHAlignAsString = "Center"
        Appearance137.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei22x2.Appearance = Appearance137
        Me.lblNogyoKazei22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei22x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei22x2.Location = New System.Drawing.Point(152, 1035)
        Me.lblNogyoKazei22x2.Name = "lblNogyoKazei22x2"
        Me.lblNogyoKazei22x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei22x2.TabIndex = 1095
        Me.lblNogyoKazei22x2.Text = "22"
        '
        'lblNogyoKazei22x1
        '
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance138.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance138.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei22x1.Appearance = Appearance138
        Me.lblNogyoKazei22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei22x1.JustifyFull = True
        Me.lblNogyoKazei22x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei22x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei22x1.Location = New System.Drawing.Point(28, 1035)
        Me.lblNogyoKazei22x1.Name = "lblNogyoKazei22x1"
        Me.lblNogyoKazei22x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei22x1.TabIndex = 1094
        Me.lblNogyoKazei22x1.Text = "雇人費"
        '
        'txtNogyoKazei21E
        '
        Me.txtNogyoKazei21E.CalculateValue = 0
        Me.txtNogyoKazei21E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearControlContent
        Me.txtNogyoKazei21E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei21E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei21E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei21E.Location = New System.Drawing.Point(748, 1002)
        Me.txtNogyoKazei21E.MaxValue = 99999999999999D
        Me.txtNogyoKazei21E.MinValue = -99999999999999D
        Me.txtNogyoKazei21E.Name = "txtNogyoKazei21E"
        Me.txtNogyoKazei21E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei21E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei21E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21E.TabIndex = 105
        Me.txtNogyoKazei21E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei21E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei21E.Value = Nothing
        '
        'txtNogyoKazei21D
        '
        Me.txtNogyoKazei21D.CalculateValue = 0
        Me.txtNogyoKazei21D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearControlContent
        Me.txtNogyoKazei21D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei21D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei21D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei21D.Location = New System.Drawing.Point(606, 1002)
        Me.txtNogyoKazei21D.MaxValue = 99999999999999D
        Me.txtNogyoKazei21D.MinValue = -99999999999999D
        Me.txtNogyoKazei21D.Name = "txtNogyoKazei21D"
        Me.txtNogyoKazei21D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei21D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei21D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21D.TabIndex = 104
        Me.txtNogyoKazei21D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei21D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei21D.Value = Nothing
        '
        'txtNogyoKazei21C
        '
        Me.txtNogyoKazei21C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei21C.CalculateValue = 0
        Me.txtNogyoKazei21C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearControlContent
        Me.txtNogyoKazei21C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei21C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei21C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei21C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei21C.Location = New System.Drawing.Point(462, 1002)
        Me.txtNogyoKazei21C.MaxValue = 99999999999999D
        Me.txtNogyoKazei21C.MinValue = -99999999999999D
        Me.txtNogyoKazei21C.Name = "txtNogyoKazei21C"
        Me.txtNogyoKazei21C.ReadOnly = True
        Me.txtNogyoKazei21C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei21C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei21C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21C.TabIndex = 103
        Me.txtNogyoKazei21C.TabStop = False
        Me.txtNogyoKazei21C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei21C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei21C.Value = Nothing
        '
        'txtNogyoKazei21B
        '
        Me.txtNogyoKazei21B.CalculateValue = 0
        Me.txtNogyoKazei21B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearControlContent
        Me.txtNogyoKazei21B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei21B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei21B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei21B.Location = New System.Drawing.Point(319, 1002)
        Me.txtNogyoKazei21B.MaxValue = 99999999999999D
        Me.txtNogyoKazei21B.MinValue = -99999999999999D
        Me.txtNogyoKazei21B.Name = "txtNogyoKazei21B"
        Me.txtNogyoKazei21B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei21B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei21B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21B.TabIndex = 102
        Me.txtNogyoKazei21B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei21B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei21B.Value = Nothing
        '
        'txtNogyoKazei21A
        '
        Me.txtNogyoKazei21A.CalculateValue = 0
        Me.txtNogyoKazei21A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearControlContent
        Me.txtNogyoKazei21A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei21A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei21A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei21A.Location = New System.Drawing.Point(176, 1002)
        Me.txtNogyoKazei21A.MaxValue = 99999999999999D
        Me.txtNogyoKazei21A.MinValue = -99999999999999D
        Me.txtNogyoKazei21A.Name = "txtNogyoKazei21A"
        Me.txtNogyoKazei21A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei21A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei21A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21A.TabIndex = 101
        Me.txtNogyoKazei21A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei21A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei21A.Value = Nothing
        '
        'lblNogyoKazei21x3
        '
        Me.lblNogyoKazei21x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei21x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei21x3.IsEllipse = True
        Me.lblNogyoKazei21x3.Location = New System.Drawing.Point(156, 1008)
        Me.lblNogyoKazei21x3.Name = "lblNogyoKazei21x3"
        Me.lblNogyoKazei21x3.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei21x3.TabIndex = 1088
        Me.lblNogyoKazei21x3.TabStop = False
        Me.lblNogyoKazei21x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei21x2
        '
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance139.TextHAlignAsString = "Center"
        Appearance139.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei21x2.Appearance = Appearance139
        Me.lblNogyoKazei21x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei21x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei21x2.Location = New System.Drawing.Point(152, 994)
        Me.lblNogyoKazei21x2.Name = "lblNogyoKazei21x2"
        Me.lblNogyoKazei21x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei21x2.TabIndex = 1087
        Me.lblNogyoKazei21x2.Text = "21"
        '
        'lblNogyoKazei21x1
        '
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance140.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance140.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei21x1.Appearance = Appearance140
        Me.lblNogyoKazei21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei21x1.JustifyFull = True
        Me.lblNogyoKazei21x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei21x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei21x1.Location = New System.Drawing.Point(28, 994)
        Me.lblNogyoKazei21x1.Name = "lblNogyoKazei21x1"
        Me.lblNogyoKazei21x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei21x1.TabIndex = 1086
        Me.lblNogyoKazei21x1.Text = "荷造運賃手数料"
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine66.Location = New System.Drawing.Point(27, 1157)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine66.TabIndex = 1085
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine65.Location = New System.Drawing.Point(27, 1116)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine65.TabIndex = 1084
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine64.Location = New System.Drawing.Point(27, 1075)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine64.TabIndex = 1083
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine63.Location = New System.Drawing.Point(27, 1034)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine63.TabIndex = 1082
        Me.JalnorexLine63.TabStop = False
        '
        'txtNogyoKazei22E
        '
        Me.txtNogyoKazei22E.CalculateValue = 0
        Me.txtNogyoKazei22E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearControlContent
        Me.txtNogyoKazei22E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei22E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei22E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei22E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei22E.Location = New System.Drawing.Point(748, 1043)
        Me.txtNogyoKazei22E.MaxValue = 99999999999999D
        Me.txtNogyoKazei22E.MinValue = -99999999999999D
        Me.txtNogyoKazei22E.Name = "txtNogyoKazei22E"
        Me.txtNogyoKazei22E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei22E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei22E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei22E.TabIndex = 111
        Me.txtNogyoKazei22E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei22E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei22E.Value = Nothing
        '
        'txtNogyoKazei22D
        '
        Me.txtNogyoKazei22D.CalculateValue = 0
        Me.txtNogyoKazei22D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearControlContent
        Me.txtNogyoKazei22D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei22D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei22D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei22D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei22D.Location = New System.Drawing.Point(606, 1043)
        Me.txtNogyoKazei22D.MaxValue = 99999999999999D
        Me.txtNogyoKazei22D.MinValue = -99999999999999D
        Me.txtNogyoKazei22D.Name = "txtNogyoKazei22D"
        Me.txtNogyoKazei22D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei22D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei22D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei22D.TabIndex = 110
        Me.txtNogyoKazei22D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei22D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei22D.Value = Nothing
        '
        'txtNogyoKazei22C
        '
        Me.txtNogyoKazei22C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei22C.CalculateValue = 0
        Me.txtNogyoKazei22C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearControlContent
        Me.txtNogyoKazei22C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei22C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei22C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei22C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei22C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei22C.Location = New System.Drawing.Point(462, 1043)
        Me.txtNogyoKazei22C.MaxValue = 99999999999999D
        Me.txtNogyoKazei22C.MinValue = -99999999999999D
        Me.txtNogyoKazei22C.Name = "txtNogyoKazei22C"
        Me.txtNogyoKazei22C.ReadOnly = True
        Me.txtNogyoKazei22C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei22C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei22C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei22C.TabIndex = 109
        Me.txtNogyoKazei22C.TabStop = False
        Me.txtNogyoKazei22C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei22C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei22C.Value = Nothing
        '
        'txtNogyoKazei22B
        '
        Me.txtNogyoKazei22B.CalculateValue = 0
        Me.txtNogyoKazei22B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearControlContent
        Me.txtNogyoKazei22B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei22B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei22B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei22B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei22B.Location = New System.Drawing.Point(319, 1043)
        Me.txtNogyoKazei22B.MaxValue = 99999999999999D
        Me.txtNogyoKazei22B.MinValue = -99999999999999D
        Me.txtNogyoKazei22B.Name = "txtNogyoKazei22B"
        Me.txtNogyoKazei22B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei22B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei22B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei22B.TabIndex = 108
        Me.txtNogyoKazei22B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei22B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei22B.Value = Nothing
        '
        'txtNogyoKazei20A
        '
        Me.txtNogyoKazei20A.CalculateValue = 0
        Me.txtNogyoKazei20A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearControlContent
        Me.txtNogyoKazei20A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei20A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei20A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei20A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei20A.Location = New System.Drawing.Point(176, 961)
        Me.txtNogyoKazei20A.MaxValue = 99999999999999D
        Me.txtNogyoKazei20A.MinValue = -99999999999999D
        Me.txtNogyoKazei20A.Name = "txtNogyoKazei20A"
        Me.txtNogyoKazei20A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei20A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei20A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei20A.TabIndex = 99
        Me.txtNogyoKazei20A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei20A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei20A.Value = Nothing
        '
        'lblNogyoKazei20x2
        '
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance141.TextHAlignAsString = "Center"
        Appearance141.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei20x2.Appearance = Appearance141
        Me.lblNogyoKazei20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei20x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei20x2.Location = New System.Drawing.Point(152, 953)
        Me.lblNogyoKazei20x2.Name = "lblNogyoKazei20x2"
        Me.lblNogyoKazei20x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei20x2.TabIndex = 1076
        Me.lblNogyoKazei20x2.Text = "⑳"
        '
        'lblNogyoKazei20x1
        '
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance142.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance142.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei20x1.Appearance = Appearance142
        Me.lblNogyoKazei20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei20x1.JustifyFull = True
        Me.lblNogyoKazei20x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei20x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei20x1.Location = New System.Drawing.Point(28, 953)
        Me.lblNogyoKazei20x1.Name = "lblNogyoKazei20x1"
        Me.lblNogyoKazei20x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei20x1.TabIndex = 1075
        Me.lblNogyoKazei20x1.Text = "減価償却費"
        '
        'txtNogyoKazei19B
        '
        Me.txtNogyoKazei19B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei19B.CalculateValue = 0
        Me.txtNogyoKazei19B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearControlContent
        Me.txtNogyoKazei19B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei19B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei19B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei19B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei19B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei19B.Location = New System.Drawing.Point(319, 920)
        Me.txtNogyoKazei19B.MaxValue = 99999999999999D
        Me.txtNogyoKazei19B.MinValue = -99999999999999D
        Me.txtNogyoKazei19B.Name = "txtNogyoKazei19B"
        Me.txtNogyoKazei19B.ReadOnly = True
        Me.txtNogyoKazei19B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei19B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei19B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei19B.TabIndex = 98
        Me.txtNogyoKazei19B.TabStop = False
        Me.txtNogyoKazei19B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei19B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei19B.Value = Nothing
        '
        'txtNogyoKazei19A
        '
        Me.txtNogyoKazei19A.CalculateValue = 0
        Me.txtNogyoKazei19A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearControlContent
        Me.txtNogyoKazei19A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei19A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei19A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei19A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei19A.Location = New System.Drawing.Point(176, 920)
        Me.txtNogyoKazei19A.MaxValue = 99999999999999D
        Me.txtNogyoKazei19A.MinValue = -99999999999999D
        Me.txtNogyoKazei19A.Name = "txtNogyoKazei19A"

    End Sub

End Class
