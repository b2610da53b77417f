Option Strict Off
Option Explicit On

Partial Class frmShz10PerKazeiJigyo
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    Friend WithEvents lblJigyoKazei24x3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoKazei24x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoKazei24x1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoKazei23E As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei23D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei23C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei23B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei23A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblJigyoKazei23x3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoKazei23x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoKazei23x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine69 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine68 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine67 As Framework.UI.JalnorexLine
    Friend WithEvents txtJigyoKazei22B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei22A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblJigyoKazei22x3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoKazei22x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoKazei22x1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoKazei21E As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei21D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei21C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei21B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei21A As Framework.UI.JalnorexNumericEditor
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblJigyoKazei24x3.Name = "lblJigyoKazei24x3"
        Me.lblJigyoKazei24x3.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei24x3.TabIndex = 1112
        Me.lblJigyoKazei24x3.TabStop = False
        Me.lblJigyoKazei24x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei24x2.Appearance = Appearance6
        Me.lblJigyoKazei24x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei24x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei24x2.Location = New System.Drawing.Point(152, 1037)
        Me.lblJigyoKazei24x2.Name = "lblJigyoKazei24x2"
        Me.lblJigyoKazei24x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei24x2.TabIndex = 1111
        Me.lblJigyoKazei24x2.Text = "24"
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei24x1.Appearance = Appearance5
        Me.lblJigyoKazei24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei24x1.JustifyFull = True
        Me.lblJigyoKazei24x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei24x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei24x1.Location = New System.Drawing.Point(28, 1037)
        Me.lblJigyoKazei24x1.Name = "lblJigyoKazei24x1"
        Me.lblJigyoKazei24x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei24x1.TabIndex = 1110
        Me.lblJigyoKazei24x1.Text = "貸倒金"
        '
        'txtJigyoKazei23E
        '
        Me.txtJigyoKazei23E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei23E.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei23E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei23E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei23E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei23E.Location = New System.Drawing.Point(748, 1004)
        Me.txtJigyoKazei23E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei23E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei23E.Name = "txtJigyoKazei23E"
        Me.txtJigyoKazei23E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPreviousControl})
        Me.txtJigyoKazei23E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei23E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23E.TabIndex = 96
        Me.txtJigyoKazei23E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        Me.txtJigyoKazei23E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei23E.Value = Nothing
        '
        'txtJigyoKazei23D
        '
        Me.txtJigyoKazei23D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei23D.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei23D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei23D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei23D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei23D.Location = New System.Drawing.Point(606, 1004)
        Me.txtJigyoKazei23D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei23D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei23D.Name = "txtJigyoKazei23D"
        Me.txtJigyoKazei23D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPreviousControl})
        Me.txtJigyoKazei23D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei23D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23D.TabIndex = 95
        Me.txtJigyoKazei23D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        Me.txtJigyoKazei23D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei23D.Value = Nothing
        '
        'txtJigyoKazei23C
        '
        Me.txtJigyoKazei23C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei23C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei23C.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei23C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei23C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei23C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei23C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei23C.Location = New System.Drawing.Point(462, 1004)
        Me.txtJigyoKazei23C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei23C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei23C.Name = "txtJigyoKazei23C"
        Me.txtJigyoKazei23C.ReadOnly = True
        Me.txtJigyoKazei23C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPreviousControl})
        Me.txtJigyoKazei23C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei23C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23C.TabIndex = 94
        Me.txtJigyoKazei23C.TabStop = False
        Me.txtJigyoKazei23C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        Me.txtJigyoKazei23C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei23C.Value = Nothing
        '
        'txtJigyoKazei23B
        '
        Me.txtJigyoKazei23B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei23B.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei23B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei23B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei23B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei23B.Location = New System.Drawing.Point(319, 1004)
        Me.txtJigyoKazei23B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei23B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei23B.Name = "txtJigyoKazei23B"
        Me.txtJigyoKazei23B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPreviousControl})
        Me.txtJigyoKazei23B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei23B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23B.TabIndex = 93
        Me.txtJigyoKazei23B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        Me.txtJigyoKazei23B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei23B.Value = Nothing
        '
        'txtJigyoKazei23A
        '
        Me.txtJigyoKazei23A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei23A.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei23A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei23A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei23A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei23A.Location = New System.Drawing.Point(176, 1004)
        Me.txtJigyoKazei23A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei23A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei23A.Name = "txtJigyoKazei23A"
        Me.txtJigyoKazei23A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPreviousControl})
        Me.txtJigyoKazei23A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei23A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23A.TabIndex = 92
        Me.txtJigyoKazei23A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        Me.txtJigyoKazei23A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei23A.Value = Nothing
        '
        'lblJigyoKazei23x3
        '
        Me.lblJigyoKazei23x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei23x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei23x3.IsEllipse = True
        Me.lblJigyoKazei23x3.Location = New System.Drawing.Point(156, 1010)
        Me.lblJigyoKazei23x3.Name = "lblJigyoKazei23x3"
        Me.lblJigyoKazei23x3.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei23x3.TabIndex = 1104
        Me.lblJigyoKazei23x3.TabStop = False
        Me.lblJigyoKazei23x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei23x2.Appearance = Appearance2
        Me.lblJigyoKazei23x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei23x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei23x2.Location = New System.Drawing.Point(152, 996)
        Me.lblJigyoKazei23x2.Name = "lblJigyoKazei23x2"
        Me.lblJigyoKazei23x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei23x2.TabIndex = 1103
        Me.lblJigyoKazei23x2.Text = "23"
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei23x1.Appearance = Appearance1
        Me.lblJigyoKazei23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei23x1.JustifyFull = True
        Me.lblJigyoKazei23x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei23x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei23x1.Location = New System.Drawing.Point(28, 996)
        Me.lblJigyoKazei23x1.Name = "lblJigyoKazei23x1"
        Me.lblJigyoKazei23x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei23x1.TabIndex = 1102
        Me.lblJigyoKazei23x1.Text = "地代家賃"
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.Type8
        Me.JalnorexLine69.Location = New System.Drawing.Point(746, 955)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine69.TabIndex = 1101
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.LineType = Framework.UI.JalnorexLine.LineTypes.Type8
        Me.JalnorexLine68.Location = New System.Drawing.Point(604, 955)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(140, 40)
        Me.JalnorexLine68.TabIndex = 1100
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.LineType = Framework.UI.JalnorexLine.LineTypes.Type8
        Me.JalnorexLine67.Location = New System.Drawing.Point(460, 955)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine67.TabIndex = 1099
        Me.JalnorexLine67.TabStop = False
        '
        'txtJigyoKazei22B
        '
        Me.txtJigyoKazei22B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei22B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei22B.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei22B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei22B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei22B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei22B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei22B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei22B.Location = New System.Drawing.Point(319, 963)
        Me.txtJigyoKazei22B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei22B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei22B.Name = "txtJigyoKazei22B"
        Me.txtJigyoKazei22B.ReadOnly = True
        Me.txtJigyoKazei22B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPreviousControl})
        Me.txtJigyoKazei22B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei22B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei22B.TabIndex = 91
        Me.txtJigyoKazei22B.TabStop = False
        Me.txtJigyoKazei22B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        Me.txtJigyoKazei22B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei22B.Value = Nothing
        '
        'txtJigyoKazei22A
        '
        Me.txtJigyoKazei22A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei22A.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei22A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei22A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei22A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei22A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei22A.Location = New System.Drawing.Point(176, 963)
        Me.txtJigyoKazei22A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei22A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei22A.Name = "txtJigyoKazei22A"
        Me.txtJigyoKazei22A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPreviousControl})
        Me.txtJigyoKazei22A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei22A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei22A.TabIndex = 90
        Me.txtJigyoKazei22A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        Me.txtJigyoKazei22A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei22A.Value = Nothing
        '
        'lblJigyoKazei22x3
        '
        Me.lblJigyoKazei22x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei22x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei22x3.IsEllipse = True
        Me.lblJigyoKazei22x3.Location = New System.Drawing.Point(156, 969)
        Me.lblJigyoKazei22x3.Name = "lblJigyoKazei22x3"
        Me.lblJigyoKazei22x3.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei22x3.TabIndex = 1096
        Me.lblJigyoKazei22x3.TabStop = False
        Me.lblJigyoKazei22x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei22x2.Appearance = Appearance4
        Me.lblJigyoKazei22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei22x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei22x2.Location = New System.Drawing.Point(152, 955)
        Me.lblJigyoKazei22x2.Name = "lblJigyoKazei22x2"
        Me.lblJigyoKazei22x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei22x2.TabIndex = 1095
        Me.lblJigyoKazei22x2.Text = "22"
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei22x1.Appearance = Appearance3
        Me.lblJigyoKazei22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei22x1.JustifyFull = True
        Me.lblJigyoKazei22x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei22x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei22x1.Location = New System.Drawing.Point(28, 955)
        Me.lblJigyoKazei22x1.Name = "lblJigyoKazei22x1"
        Me.lblJigyoKazei22x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei22x1.TabIndex = 1094
        Me.lblJigyoKazei22x1.Text = "利子割引料"
        '
        'txtJigyoKazei21E
        '
        Me.txtJigyoKazei21E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei21E.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei21E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei21E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei21E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei21E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei21E.Location = New System.Drawing.Point(748, 922)
        Me.txtJigyoKazei21E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei21E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei21E.Name = "txtJigyoKazei21E"
        Me.txtJigyoKazei21E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPreviousControl})
        Me.txtJigyoKazei21E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei21E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei21E.TabIndex = 88
        Me.txtJigyoKazei21E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        Me.txtJigyoKazei21E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei21E.Value = Nothing
        '
        'txtJigyoKazei21D
        '
        Me.txtJigyoKazei21D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei21D.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei21D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei21D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei21D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei21D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei21D.Location = New System.Drawing.Point(606, 922)
        Me.txtJigyoKazei21D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei21D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei21D.Name = "txtJigyoKazei21D"
        Me.txtJigyoKazei21D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPreviousControl})
        Me.txtJigyoKazei21D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei21D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei21D.TabIndex = 87
        Me.txtJigyoKazei21D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        Me.txtJigyoKazei21D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei21D.Value = Nothing
        '
        'txtJigyoKazei21C
        '
        Me.txtJigyoKazei21C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei21C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei21C.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei21C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei21C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei21C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei21C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei21C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei21C.Location = New System.Drawing.Point(462, 922)
        Me.txtJigyoKazei21C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei21C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei21C.Name = "txtJigyoKazei21C"
        Me.txtJigyoKazei21C.ReadOnly = True
        Me.txtJigyoKazei21C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPreviousControl})
        Me.txtJigyoKazei21C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei21C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei21C.TabIndex = 86
        Me.txtJigyoKazei21C.TabStop = False
        Me.txtJigyoKazei21C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        Me.txtJigyoKazei21C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei21C.Value = Nothing
        '
        'txtJigyoKazei21B
        '
        Me.txtJigyoKazei21B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei21B.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei21B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei21B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei21B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei21B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei21B.Location = New System.Drawing.Point(319, 922)
        Me.txtJigyoKazei21B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei21B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei21B.Name = "txtJigyoKazei21B"
        Me.txtJigyoKazei21B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.DivideByMinus1, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPreviousControl})
        Me.txtJigyoKazei21B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei21B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei21B.TabIndex = 85
        Me.txtJigyoKazei21B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        Me.txtJigyoKazei21B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei21B.Value = Nothing
        '
        'txtJigyoKazei21A
        '
        Me.txtJigyoKazei21A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei21A.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei21A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei21A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei21A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei21A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei21A.Location = New System.Drawing.Point(176, 922)
        Me.txtJigyoKazei21A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    End Sub


End Class
