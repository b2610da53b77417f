Imports Jalnorex.Ixvorio.Framework.UI
Imports Infragistics.Win
Imports Infragistics.Win.Misc

Partial Public Class frmShz10PerKazeiJigyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtJigyoKazei21A
        '
        Me.txtJigyoKazei21A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei21A.Name = "txtJigyoKazei21A"
        Me.txtJigyoKazei21A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei21A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei21A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Neutral, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei21A.TabIndex = 84
        Me.txtJigyoKazei21A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoKazei21A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei21A.Value = Nothing
        '
        'lblJigyoKazei21x3
        '
        Me.lblJigyoKazei21x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei21x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei21x3.IsEllipse = True
        Me.lblJigyoKazei21x3.Location = New System.Drawing.Point(156, 928)
        Me.lblJigyoKazei21x3.Name = "lblJigyoKazei21x3"
        Me.lblJigyoKazei21x3.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei21x3.TabIndex = 1088
        Me.lblJigyoKazei21x3.TabStop = False
        Me.lblJigyoKazei21x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei21x2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei21x2.Appearance = Appearance5
        Me.lblJigyoKazei21x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei21x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei21x2.Location = New System.Drawing.Point(152, 914)
        Me.lblJigyoKazei21x2.Name = "lblJigyoKazei21x2"
        Me.lblJigyoKazei21x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei21x2.TabIndex = 1087
        Me.lblJigyoKazei21x2.Text = "21"
        '
        'lblJigyoKazei21x1
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei21x1.Appearance = Appearance3
        Me.lblJigyoKazei21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei21x1.JustifyFull = True
        Me.lblJigyoKazei21x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei21x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei21x1.Location = New System.Drawing.Point(28, 914)
        Me.lblJigyoKazei21x1.Name = "lblJigyoKazei21x1"
        Me.lblJigyoKazei21x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei21x1.TabIndex = 1086
        Me.lblJigyoKazei21x1.Text = "外注工賃"
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine66.Location = New System.Drawing.Point(27, 1077)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine66.TabIndex = 1085
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine65.Location = New System.Drawing.Point(27, 1036)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine65.TabIndex = 1084
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine64.Location = New System.Drawing.Point(27, 995)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine64.TabIndex = 1083
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine63.Location = New System.Drawing.Point(27, 954)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine63.TabIndex = 1082
        Me.JalnorexLine63.TabStop = False
        '
        'txtJigyoKazei20E
        '
        Me.txtJigyoKazei20E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei20E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei20E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei20E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei20E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei20E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei20E.Location = New System.Drawing.Point(748, 881)
        Me.txtJigyoKazei20E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei20E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei20E.Name = "txtJigyoKazei20E"
        Me.txtJigyoKazei20E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei20E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei20E.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Neutral, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei20E.TabIndex = 82
        Me.txtJigyoKazei20E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoKazei20E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei20E.Value = Nothing
        '
        'txtJigyoKazei20D
        '
        Me.txtJigyoKazei20D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei20D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei20D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei20D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei20D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei20D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei20D.Location = New System.Drawing.Point(606, 881)
        Me.txtJigyoKazei20D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei20D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei20D.Name = "txtJigyoKazei20D"
        Me.txtJigyoKazei20D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei20D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei20D.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Neutral, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei20D.TabIndex = 81
        Me.txtJigyoKazei20D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoKazei20D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei20D.Value = Nothing
        '
        'txtJigyoKazei20C
        '
        Me.txtJigyoKazei20C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei20C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei20C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei20C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei20C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei20C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei20C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei20C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei20C.Location = New System.Drawing.Point(462, 881)
        Me.txtJigyoKazei20C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei20C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei20C.Name = "txtJigyoKazei20C"
        Me.txtJigyoKazei20C.ReadOnly = True
        Me.txtJigyoKazei20C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei20C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei20C.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Neutral, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei20C.TabIndex = 80
        Me.txtJigyoKazei20C.TabStop = False
        Me.txtJigyoKazei20C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoKazei20C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei20C.Value = Nothing
        '
        'txtJigyoKazei20B
        '
        Me.txtJigyoKazei20B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei20B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei20B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei20B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei20B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei20B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei20B.Location = New System.Drawing.Point(319, 881)
        Me.txtJigyoKazei20B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei20B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei20B.Name = "txtJigyoKazei20B"
        Me.txtJigyoKazei20B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei20B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei20B.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Neutral, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei20B.TabIndex = 79
        Me.txtJigyoKazei20B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoKazei20B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei20B.Value = Nothing
        '
        'txtJigyoKazei20A
        '
        Me.txtJigyoKazei20A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei20A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei20A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei20A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei20A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei20A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei20A.Location = New System.Drawing.Point(176, 881)
        Me.txtJigyoKazei20A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei20A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei20A.Name = "txtJigyoKazei20A"
        Me.txtJigyoKazei20A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei20A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei20A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Neutral, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei20A.TabIndex = 78
        Me.txtJigyoKazei20A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoKazei20A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei20A.Value = Nothing
        '
        'lblJigyoKazei20x2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei20x2.Appearance = Appearance2
        Me.lblJigyoKazei20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei20x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei20x2.Location = New System.Drawing.Point(152, 873)
        Me.lblJigyoKazei20x2.Name = "lblJigyoKazei20x2"
        Me.lblJigyoKazei20x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei20x2.TabIndex = 1076
        Me.lblJigyoKazei20x2.Text = "⑳"
        '
        'lblJigyoKazei20x1
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei20x1.Appearance = Appearance10
        Me.lblJigyoKazei20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei20x1.JustifyFull = True
        Me.lblJigyoKazei20x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei20x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei20x1.Location = New System.Drawing.Point(28, 873)
        Me.lblJigyoKazei20x1.Name = "lblJigyoKazei20x1"
        Me.lblJigyoKazei20x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei20x1.TabIndex = 1075
        Me.lblJigyoKazei20x1.Text = "給料賃金"
        '
        'txtJigyoKazei19E
        '
        Me.txtJigyoKazei19E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei19E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei19E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei19E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei19E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei19E.Location = New System.Drawing.Point(748, 840)
        Me.txtJigyoKazei19E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei19E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei19E.Name = "txtJigyoKazei19E"
        Me.txtJigyoKazei19E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei19E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei19E.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Neutral, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19E.TabIndex = 76
        Me.txtJigyoKazei19E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoKazei19E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei19E.Value = Nothing
        '
        'txtJigyoKazei19D
        '
        Me.txtJigyoKazei19D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei19D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei19D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei19D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei19D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei19D.Location = New System.Drawing.Point(606, 840)
        Me.txtJigyoKazei19D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei19D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei19D.Name = "txtJigyoKazei19D"
        Me.txtJigyoKazei19D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei19D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei19D.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Neutral, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19D.TabIndex = 75
        Me.txtJigyoKazei19D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoKazei19D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei19D.Value = Nothing
        '
        'txtJigyoKazei19C
        '
        Me.txtJigyoKazei19C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei19C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei19C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei19C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei19C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei19C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei19C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei19C.Location = New System.Drawing.Point(462, 840)
        Me.txtJigyoKazei19C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei19C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei19C.Name = "txtJigyoKazei19C"
        Me.txtJigyoKazei19C.ReadOnly = True
        Me.txtJigyoKazei19C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei19C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei19C.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Neutral, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19C.TabIndex = 74
        Me.txtJigyoKazei19C.TabStop = False
        Me.txtJigyoKazei19C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoKazei19C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei19C.Value = Nothing
        '
        'txtJigyoKazei19B
        '
        Me.txtJigyoKazei19B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei19B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei19B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei19B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei19B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei19B.Location = New System.Drawing.Point(319, 840)
        Me.txtJigyoKazei19B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei19B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei19B.Name = "txtJigyoKazei19B"
        Me.txtJigyoKazei19B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei19B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei19B.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Neutral, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19B.TabIndex = 73
        Me.txtJigyoKazei19B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoKazei19B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei19B.Value = Nothing
        '
        'txtJigyoKazei19A
        '
        Me.txtJigyoKazei19A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei19A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei19A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei19A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei19A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei19A.Location = New System.Drawing.Point(176, 840)
        Me.txtJigyoKazei19A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei19A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei19A.Name = "txtJigyoKazei19A"
        Me.txtJigyoKazei19A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei19A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei19A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Neutral, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19A.TabIndex = 72
        Me.txtJigyoKazei19A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoKazei19A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei19A.Value = Nothing
        '
        'lblJigyoKazei19x2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei19x2.Appearance = Appearance13
        Me.lblJigyoKazei19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei19x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei19x2.Location = New System.Drawing.Point(152, 832)
        Me.lblJigyoKazei19x2.Name = "lblJigyoKazei19x2"
        Me.lblJigyoKazei19x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei19x2.TabIndex = 1069
        Me.lblJigyoKazei19x2.Text = "⑲"
        '
        'lblJigyoKazei19x1
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei19x1.Appearance = Appearance7
        Me.lblJigyoKazei19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei19x1.JustifyFull = True
        Me.lblJigyoKazei19x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei19x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei19x1.Location = New System.Drawing.Point(28, 832)
        Me.lblJigyoKazei19x1.Name = "lblJigyoKazei19x1"
        Me.lblJigyoKazei19x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei19x1.TabIndex = 1068
        Me.lblJigyoKazei19x1.Text = "福利厚生費"
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine62.Location = New System.Drawing.Point(746, 791)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine62.TabIndex = 1067
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine61.Location = New System.Drawing.Point(604, 791)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(140, 40)
        Me.JalnorexLine61.TabIndex = 1066
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine60.Location = New System.Drawing.Point(460, 791)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine60.TabIndex = 1065
        Me.JalnorexLine60.TabStop = False
        '
        'txtJigyoKazei18B
        '
        Me.txtJigyoKazei18B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei18B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei18B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei18B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei18B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei18B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Neutral, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei18B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei18B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei18B.Location = New System.Drawing.Point(319, 799)
        Me.txtJigyoKazei18B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei18B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei18B.Name = "txtJigyoKazei18B"
        Me.txtJigyoKazei18B.ReadOnly = True
    End Sub

End Class
