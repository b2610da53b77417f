Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz10PerKazeiJigyo
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtJigyoKazei18B
        '
        Me.txtJigyoKazei18B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtJigyoKazei18B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei18B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei18B.TabIndex = 71
        Me.txtJigyoKazei18B.TabStop = False
        Me.txtJigyoKazei18B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei18B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei18B.Value = Nothing
        '
        'txtJigyoKazei18A
        '
        Me.txtJigyoKazei18A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei18A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtJigyoKazei18A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei18A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei18A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei18A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei18A.Location = New System.Drawing.Point(176, 799)
        Me.txtJigyoKazei18A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei18A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei18A.Name = "txtJigyoKazei18A"
        Me.txtJigyoKazei18A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtJigyoKazei18A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei18A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei18A.TabIndex = 70
        Me.txtJigyoKazei18A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei18A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei18A.Value = Nothing
        '
        'lblJigyoKazei18x2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei18x2.Appearance = Appearance2
        Me.lblJigyoKazei18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei18x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei18x2.Location = New System.Drawing.Point(152, 791)
        Me.lblJigyoKazei18x2.Name = "lblJigyoKazei18x2"
        Me.lblJigyoKazei18x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei18x2.TabIndex = 1062
        Me.lblJigyoKazei18x2.Text = "⑱"
        '
        'lblJigyoKazei18x1
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei18x1.Appearance = Appearance5
        Me.lblJigyoKazei18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei18x1.JustifyFull = True
        Me.lblJigyoKazei18x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei18x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei18x1.Location = New System.Drawing.Point(28, 791)
        Me.lblJigyoKazei18x1.Name = "lblJigyoKazei18x1"
        Me.lblJigyoKazei18x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei18x1.TabIndex = 1061
        Me.lblJigyoKazei18x1.Text = "減価償却費"
        '
        'txtJigyoKazei17E
        '
        Me.txtJigyoKazei17E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei17E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtJigyoKazei17E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei17E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei17E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei17E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei17E.Location = New System.Drawing.Point(748, 758)
        Me.txtJigyoKazei17E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei17E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei17E.Name = "txtJigyoKazei17E"
        Me.txtJigyoKazei17E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtJigyoKazei17E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei17E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei17E.TabIndex = 68
        Me.txtJigyoKazei17E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei17E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei17E.Value = Nothing
        '
        'txtJigyoKazei17D
        '
        Me.txtJigyoKazei17D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei17D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtJigyoKazei17D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei17D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei17D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei17D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei17D.Location = New System.Drawing.Point(606, 758)
        Me.txtJigyoKazei17D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei17D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei17D.Name = "txtJigyoKazei17D"
        Me.txtJigyoKazei17D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtJigyoKazei17D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei17D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei17D.TabIndex = 67
        Me.txtJigyoKazei17D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei17D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei17D.Value = Nothing
        '
        'txtJigyoKazei17C
        '
        Me.txtJigyoKazei17C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei17C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei17C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtJigyoKazei17C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei17C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei17C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei17C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei17C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei17C.Location = New System.Drawing.Point(462, 758)
        Me.txtJigyoKazei17C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei17C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei17C.Name = "txtJigyoKazei17C"
        Me.txtJigyoKazei17C.ReadOnly = True
        Me.txtJigyoKazei17C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtJigyoKazei17C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei17C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei17C.TabIndex = 66
        Me.txtJigyoKazei17C.TabStop = False
        Me.txtJigyoKazei17C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei17C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei17C.Value = Nothing
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RC
        Me.JalnorexLine59.Location = New System.Drawing.Point(317, 750)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine59.TabIndex = 1057
        Me.JalnorexLine59.TabStop = False
        '
        'txtJigyoKazei17A
        '
        Me.txtJigyoKazei17A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei17A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtJigyoKazei17A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei17A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei17A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei17A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei17A.Location = New System.Drawing.Point(176, 758)
        Me.txtJigyoKazei17A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei17A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei17A.Name = "txtJigyoKazei17A"
        Me.txtJigyoKazei17A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtJigyoKazei17A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei17A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei17A.TabIndex = 65
        Me.txtJigyoKazei17A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei17A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei17A.Value = Nothing
        '
        'lblJigyoKazei17x2
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei17x2.Appearance = Appearance16
        Me.lblJigyoKazei17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei17x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei17x2.Location = New System.Drawing.Point(152, 750)
        Me.lblJigyoKazei17x2.Name = "lblJigyoKazei17x2"
        Me.lblJigyoKazei17x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei17x2.TabIndex = 1055
        Me.lblJigyoKazei17x2.Text = "⑰"
        '
        'lblJigyoKazei17x1
        '
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei17x1.Appearance = Appearance17
        Me.lblJigyoKazei17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei17x1.JustifyFull = True
        Me.lblJigyoKazei17x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei17x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei17x1.Location = New System.Drawing.Point(28, 750)
        Me.lblJigyoKazei17x1.Name = "lblJigyoKazei17x1"
        Me.lblJigyoKazei17x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei17x1.TabIndex = 1054
        Me.lblJigyoKazei17x1.Text = "消耗品費"
        '
        'txtJigyoKazei16E
        '
        Me.txtJigyoKazei16E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei16E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtJigyoKazei16E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei16E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei16E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei16E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei16E.Location = New System.Drawing.Point(748, 717)
        Me.txtJigyoKazei16E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei16E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei16E.Name = "txtJigyoKazei16E"
        Me.txtJigyoKazei16E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtJigyoKazei16E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei16E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei16E.TabIndex = 63
        Me.txtJigyoKazei16E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei16E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei16E.Value = Nothing
        '
        'txtJigyoKazei16D
        '
        Me.txtJigyoKazei16D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei16D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtJigyoKazei16D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei16D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei16D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei16D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei16D.Location = New System.Drawing.Point(606, 717)
        Me.txtJigyoKazei16D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei16D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei16D.Name = "txtJigyoKazei16D"
        Me.txtJigyoKazei16D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtJigyoKazei16D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei16D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei16D.TabIndex = 62
        Me.txtJigyoKazei16D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei16D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei16D.Value = Nothing
        '
        'txtJigyoKazei16C
        '
        Me.txtJigyoKazei16C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei16C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei16C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtJigyoKazei16C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei16C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei16C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei16C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei16C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei16C.Location = New System.Drawing.Point(462, 717)
        Me.txtJigyoKazei16C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei16C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei16C.Name = "txtJigyoKazei16C"
        Me.txtJigyoKazei16C.ReadOnly = True
        Me.txtJigyoKazei16C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtJigyoKazei16C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei16C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei16C.TabIndex = 61
        Me.txtJigyoKazei16C.TabStop = False
        Me.txtJigyoKazei16C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei16C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei16C.Value = Nothing
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RC
        Me.JalnorexLine58.Location = New System.Drawing.Point(317, 709)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine58.TabIndex = 1050
        Me.JalnorexLine58.TabStop = False
        '
        'txtJigyoKazei16A
        '
        Me.txtJigyoKazei16A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei16A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtJigyoKazei16A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei16A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei16A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei16A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei16A.Location = New System.Drawing.Point(176, 717)
        Me.txtJigyoKazei16A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei16A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei16A.Name = "txtJigyoKazei16A"
        Me.txtJigyoKazei16A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtJigyoKazei16A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei16A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei16A.TabIndex = 60
        Me.txtJigyoKazei16A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei16A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei16A.Value = Nothing
        '
        'lblJigyoKazei16x2
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei16x2.Appearance = Appearance18
        Me.lblJigyoKazei16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei16x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei16x2.Location = New System.Drawing.Point(152, 709)
        Me.lblJigyoKazei16x2.Name = "lblJigyoKazei16x2"
        Me.lblJigyoKazei16x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei16x2.TabIndex = 1048
        Me.lblJigyoKazei16x2.Text = "⑯"
        '
        'lblJigyoKazei16x1
        '
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei16x1.Appearance = Appearance20
        Me.lblJigyoKazei16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei16x1.JustifyFull = True
        Me.lblJigyoKazei16x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei16x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei16x1.Location = New System.Drawing.Point(28, 709)
        Me.lblJigyoKazei16x1.Name = "lblJigyoKazei16x1"
        Me.lblJigyoKazei16x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei16x1.TabIndex = 1047
        Me.lblJigyoKazei16x1.Text = "修繕費"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RC
        Me.JalnorexLine57.Location = New System.Drawing.Point(746, 668)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine57.TabIndex = 1046
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RC
        Me.JalnorexLine56.Location = New System.Drawing.Point(604, 668)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine56.TabIndex = 1045
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RC
        Me.JalnorexLine55.Location = New System.Drawing.Point(460, 668)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine55.TabIndex = 1044
        Me.JalnorexLine55.TabStop = False
        '
        'txtJigyoKazei15B
        '
        Me.txtJigyoKazei15B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei15B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei15B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtJigyoKazei15B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei15B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei15B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei15B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei15B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei15B.Location = New System.Drawing.Point(319, 676)
        Me.txtJigyoKazei15B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei15B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei15B.Name = "txtJigyoKazei15B"
        Me.txtJigyoKazei15B.ReadOnly = True
        Me.txtJigyoKazei15B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtJigyoKazei15B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei15B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei15B.TabIndex = 59
        Me.txtJigyoKazei15B.TabStop = False
        Me.txtJigyoKazei15B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei15B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei15B.Value = Nothing
        '
        'txtJigyoKazei15A
        '
        Me.txtJigyoKazei15A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei15A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtJigyoKazei15A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei15A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei15A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei15A.Location = New System.Drawing.Point(176, 676)
        Me.txtJigyoKazei15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei15A.Name = "txtJigyoKazei15A"
        Me.txtJigyoKazei15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearText Or GrapeCity.Win.Input.KeyActions.[Default]), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtJigyoKazei15A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei15A.TabIndex = 58
        Me.txtJigyoKazei15A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei15A.Value = Nothing
        '
        'lblJigyoKazei15x2
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei15x2.Appearance = Appearance19
        Me.lblJigyoKazei15x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei15x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei15x2.Location = New System.Drawing.Point(152, 668)
        Me.lblJigyoKazei15x2.Name = "lblJigyoKazei15x2"
    End Sub
End Class
