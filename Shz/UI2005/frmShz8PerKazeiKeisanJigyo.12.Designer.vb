Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.Common
Imports Jalnorex.Ixvorio.Framework.Library.Enum
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz8PerKazeiKeisanJigyo
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()


        '
        'txtJigyoKazei1E
        '
        Me.txtJigyoKazei1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, FlatStyle.System)
        Me.txtJigyoKazei1E.TabIndex = 4
        Me.txtJigyoKazei1E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei1E.Value = Nothing
        '
        'txtJigyoKazei1D
        '
        Me.txtJigyoKazei1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei1D.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, FlatStyle.System)
        Me.txtJigyoKazei1D.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei1D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei1D.Location = New System.Drawing.Point(605, 80)
        Me.txtJigyoKazei1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei1D.Name = "txtJigyoKazei1D"
        Me.txtJigyoKazei1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei1D.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, FlatStyle.System)
        Me.txtJigyoKazei1D.TabIndex = 3
        Me.txtJigyoKazei1D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei1D.Value = Nothing
        '
        'txtJigyoKazei1C
        '
        Me.txtJigyoKazei1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei1C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, FlatStyle.System)
        Me.txtJigyoKazei1C.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei1C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei1C.Location = New System.Drawing.Point(462, 80)
        Me.txtJigyoKazei1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei1C.Name = "txtJigyoKazei1C"
        Me.txtJigyoKazei1C.ReadOnly = True
        Me.txtJigyoKazei1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei1C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, FlatStyle.System)
        Me.txtJigyoKazei1C.TabIndex = 2
        Me.txtJigyoKazei1C.TabStop = False
        Me.txtJigyoKazei1C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei1C.Value = Nothing
        '
        'txtJigyoKazei1B
        '
        Me.txtJigyoKazei1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei1B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, FlatStyle.System)
        Me.txtJigyoKazei1B.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei1B.Location = New System.Drawing.Point(319, 80)
        Me.txtJigyoKazei1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei1B.Name = "txtJigyoKazei1B"
        Me.txtJigyoKazei1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei1B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, FlatStyle.System)
        Me.txtJigyoKazei1B.TabIndex = 1
        Me.txtJigyoKazei1B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei1B.Value = Nothing
        '
        'txtJigyoKazei1A
        '
        Me.txtJigyoKazei1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei1A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, FlatStyle.System)
        Me.txtJigyoKazei1A.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei1A.Location = New System.Drawing.Point(176, 80)
        Me.txtJigyoKazei1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei1A.Name = "txtJigyoKazei1A"
        Me.txtJigyoKazei1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei1A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, FlatStyle.System)
        Me.txtJigyoKazei1A.TabIndex = 0
        Me.txtJigyoKazei1A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei1A.Value = Nothing
        '
        'txtJigyoKazei2A
        '
        Me.txtJigyoKazei2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei2A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, FlatStyle.System)
        Me.txtJigyoKazei2A.Font = New Font("ＭＳ ゴシック", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei2A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei2A.Location = New System.Drawing.Point(176, 114)
        Me.txtJigyoKazei2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei2A.Name = "txtJigyoKazei2A"
        Me.txtJigyoKazei2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Formula, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei2A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, FlatStyle.System)
        Me.txtJigyoKazei2A.TabIndex = 5
        Me.txtJigyoKazei2A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei2A.Value = Nothing
        '
        'lblJigyoKazei6x2
        '
        Appearance142.TextHAlignAsString = "Center"
        Appearance142.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei6x2.Appearance = Appearance142
        Me.lblJigyoKazei6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei6x2.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei6x2.Location = New System.Drawing.Point(152, 270)
        Me.lblJigyoKazei6x2.Name = "lblJigyoKazei6x2"
        Me.lblJigyoKazei6x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei6x2.TabIndex = 943
        Me.lblJigyoKazei6x2.Text = "⑥"
        '
        'lblJigyoKazei5x2
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei5x2.Appearance = Appearance33
        Me.lblJigyoKazei5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei5x2.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei5x2.Location = New System.Drawing.Point(152, 229)
        Me.lblJigyoKazei5x2.Name = "lblJigyoKazei5x2"
        Me.lblJigyoKazei5x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei5x2.TabIndex = 942
        Me.lblJigyoKazei5x2.Text = "⑤"
        '
        'lblJigyoKazei4x2
        '
        Appearance145.TextHAlignAsString = "Center"
        Appearance145.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei4x2.Appearance = Appearance145
        Me.lblJigyoKazei4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei4x2.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei4x2.Location = New System.Drawing.Point(152, 188)
        Me.lblJigyoKazei4x2.Name = "lblJigyoKazei4x2"
        Me.lblJigyoKazei4x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei4x2.TabIndex = 941
        Me.lblJigyoKazei4x2.Text = "④"
        '
        'lblJigyoKazei3x2
        '
        Appearance139.TextHAlignAsString = "Center"
        Appearance139.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei3x2.Appearance = Appearance139
        Me.lblJigyoKazei3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei3x2.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei3x2.Location = New System.Drawing.Point(152, 147)
        Me.lblJigyoKazei3x2.Name = "lblJigyoKazei3x2"
        Me.lblJigyoKazei3x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei3x2.TabIndex = 940
        Me.lblJigyoKazei3x2.Text = "③"
        '
        'lblJigyoKazei2x2
        '
        Appearance153.TextHAlignAsString = "Center"
        Appearance153.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei2x2.Appearance = Appearance153
        Me.lblJigyoKazei2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei2x2.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei2x2.Location = New System.Drawing.Point(152, 106)
        Me.lblJigyoKazei2x2.Name = "lblJigyoKazei2x2"
        Me.lblJigyoKazei2x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei2x2.TabIndex = 939
        Me.lblJigyoKazei2x2.Text = "②"
        '
        'lblJigyoKazei6x1
        '
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei6x1.Appearance = Appearance29
        Me.lblJigyoKazei6x1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei6x1.JustifyFull = True
        Me.lblJigyoKazei6x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei6x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei6x1.Location = New System.Drawing.Point(28, 270)
        Me.lblJigyoKazei6x1.Name = "lblJigyoKazei6x1"
        Me.lblJigyoKazei6x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei6x1.TabIndex = 938
        Me.lblJigyoKazei6x1.Text = "差引原価"
        '
        'lblJigyoKazei5x1
        '
        Appearance136.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance136.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei5x1.Appearance = Appearance136
        Me.lblJigyoKazei5x1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei5x1.JustifyFull = True
        Me.lblJigyoKazei5x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei5x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei5x1.Location = New System.Drawing.Point(28, 229)
        Me.lblJigyoKazei5x1.Name = "lblJigyoKazei5x1"
        Me.lblJigyoKazei5x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei5x1.TabIndex = 937
        Me.lblJigyoKazei5x1.Text = "期末商品棚卸高"
        '
        'lblJigyoKazei4x1
        '
        Appearance146.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance146.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei4x1.Appearance = Appearance146
        Me.lblJigyoKazei4x1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei4x1.JustifyFull = True
        Me.lblJigyoKazei4x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei4x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei4x1.Location = New System.Drawing.Point(28, 188)
        Me.lblJigyoKazei4x1.Name = "lblJigyoKazei4x1"
        Me.lblJigyoKazei4x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei4x1.TabIndex = 936
        Me.lblJigyoKazei4x1.Text = "小計"
        '
        'lblJigyoKazei3x1
        '
        Appearance173.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance173.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei3x1.Appearance = Appearance173
        Me.lblJigyoKazei3x1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei3x1.JustifyFull = True
        Me.lblJigyoKazei3x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei3x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei3x1.Location = New System.Drawing.Point(28, 147)
        Me.lblJigyoKazei3x1.Name = "lblJigyoKazei3x1"
        Me.lblJigyoKazei3x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei3x1.TabIndex = 935
        Me.lblJigyoKazei3x1.Text = "仕入金額"
        '
        'lblJigyoKazei2x1
        '
        Appearance134.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance134.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei2x1.Appearance = Appearance134
        Me.lblJigyoKazei2x1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei2x1.JustifyFull = True
        Me.lblJigyoKazei2x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei2x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei2x1.Location = New System.Drawing.Point(28, 106)
        Me.lblJigyoKazei2x1.Name = "lblJigyoKazei2x1"
        Me.lblJigyoKazei2x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei2x1.TabIndex = 900
        Me.lblJigyoKazei2x1.Text = "期首商品棚卸高"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine18.LineWidth = 2
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 310)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(888, 2)
        Me.JalnorexLine18.TabIndex = 934
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine17.Location = New System.Drawing.Point(27, 269)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine17.TabIndex = 933
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine4.Location = New System.Drawing.Point(27, 228)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine4.TabIndex = 932
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine3.Location = New System.Drawing.Point(27, 187)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine3.TabIndex = 931
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine2.Location = New System.Drawing.Point(27, 146)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine2.TabIndex = 930
        Me.JalnorexLine2.TabStop = False
        '
        'lblEx1
        '
        Appearance140.TextHAlignAsString = "Right"
        Appearance140.TextVAlignAsString = "Bottom"
        Me.lblEx1.Appearance = Appearance140
        Me.lblEx1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx1.Location = New System.Drawing.Point(746, 2)
        Me.lblEx1.Name = "lblEx1"
        Me.lblEx1.Size = New System.Drawing.Size(142, 16)
        Me.lblEx1.TabIndex = 929
        Me.lblEx1.Text = "Ｅ"
        '
        'lblEx2
        '
        Appearance148.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance148.TextHAlignAsString = "Center"
        Appearance148.TextVAlignAsString = "Bottom"
        Me.lblEx2.Appearance = Appearance148
        Me.lblEx2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx2.JustifyFull = True
        Me.lblEx2.JustifyPaddingLeft = 32
        Me.lblEx2.JustifyPaddingRight = 32
        Me.lblEx2.Location = New System.Drawing.Point(746, 18)
        Me.lblEx2.Name = "lblEx2"
        Me.lblEx2.Size = New System.Drawing.Size(142, 23)
        Me.lblEx2.TabIndex = 927
        Me.lblEx2.Text = "うち税率6.3％"
        '
        'lblDx2
        '
        Appearance137.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance137.TextHAlignAsString = "Center"
        Appearance137.TextVAlignAsString = "Bottom"
        Me.lblDx2.Appearance = Appearance137
        Me.lblDx2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx2.JustifyFull = True
        Me.lblDx2.JustifyPaddingLeft = 35
        Me.lblDx2.JustifyPaddingRight = 35
        Me.lblDx2.Location = New System.Drawing.Point(603, 18)
        Me.lblDx2.Name = "lblDx2"
        Me.lblDx2.Size = New System.Drawing.Size(142, 23)
        Me.lblDx2.TabIndex = 925
        Me.lblDx2.Text = "うち税率４％"
        '
        'lblDx1
        '
        Appearance34.TextHAlignAsString = "Right"
        Appearance34.TextVAlignAsString = "Bottom"
        Me.lblDx1.Appearance = Appearance34
        Me.lblDx1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx1.Location = New System.Drawing.Point(603, 2)
        Me.lblDx1.Name = "lblDx1"
        Me.lblDx1.Size = New System.Drawing.Size(142, 16)
        Me.lblDx1.TabIndex = 924
        Me.lblDx1.Text = "Ｄ"
        '
        'lblCx2
        '
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblCx2.Appearance = Appearance31
        Me.lblCx2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblCx2.JustifyPaddingLeft = 2
        Me.lblCx2.JustifyPaddingRight = 2
        Me.lblCx2.Location = New System.Drawing.Point(460, 18)
        Me.lblCx2.Name = "lblCx2"
        Me.lblCx2.Size = New System.Drawing.Size(142, 46)
        Me.lblCx2.TabIndex = 923
        Me.lblCx2.Text = "課税取引金額"
        '
        'lblCx1
        '
        Appearance133.TextHAlignAsString = "Left"
        Appearance133.TextVAlignAsString = "Bottom"
        Me.lblCx1.Appearance = Appearance133
        Me.lblCx1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblCx1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblCx1.JustifyFull = True
        Me.lblCx1.JustifyPaddingLeft = 5
        Me.lblCx1.JustifyPaddingRight = 60
        Me.lblCx1.Location = New System.Drawing.Point(460, 2)
        Me.lblCx1.Name = "lblCx1"
        Me.lblCx1.Size = New System.Drawing.Size(142, 16)
        Me.lblCx1.TabIndex = 922
        Me.lblCx1.Text = "Ｃ（Ａ－Ｂ）"
        '
        'lblBx3
        '
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblBx3.Appearance = Appearance30
        Me.lblBx3.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblBx3.JustifyFull = True
        Me.lblBx3.JustifyPaddingLeft = 33
        Me.lblBx3.JustifyPaddingRight = 33
        Me.lblBx3.Location = New System.Drawing.Point(317, 33)
        Me.lblBx3.Name = "lblBx3"
        Me.lblBx3.Size = New System.Drawing.Size(142, 15)
        Me.lblBx3.TabIndex = 920
        Me.lblBx3.Text = "税取引にな"
        '
        'lblBx2
        '
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblBx2.Appearance = Appearance25
        Me.lblBx2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblBx2.JustifyFull = True
        Me.lblBx2.JustifyPaddingLeft = 33
        Me.lblBx2.JustifyPaddingRight = 33
        Me.lblBx2.Location = New System.Drawing.Point(317, 18)
        Me.lblBx2.Name = "lblBx2"
        Me.lblBx2.Size = New System.Drawing.Size(142, 15)
        Me.lblBx2.TabIndex = 919
        Me.lblBx2.Text = "Ａのうち課"
        '
        'lblBx1
        '
        Appearance141.TextHAlignAsString = "Right"
        Appearance141.TextVAlignAsString = "Bottom"
        Me.lblBx1.Appearance = Appearance141
        Me.lblBx1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBx1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblBx1.Location = New System.Drawing.Point(317, 2)
        Me.lblBx1.Name = "lblBx1"
        Me.lblBx1.Size = New System.Drawing.Size(142, 16)
        Me.lblBx1.TabIndex = 918
        Me.lblBx1.Text = "Ｂ"
        '
        'lblAx1
        '
        Appearance143.TextHAlignAsString = "Right"
        Appearance143.TextVAlignAsString = "Bottom"
        Me.lblAx1.Appearance = Appearance143
        Me.lblAx1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblAx1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblAx1.Location = New System.Drawing.Point(174, 2)
        Me.lblAx1.Name = "lblAx1"
        Me.lblAx1.Size = New System.Drawing.Size(142, 16)
        Me.lblAx1.TabIndex = 917
        Me.lblAx1.Text = "Ａ"
        '
        'lblKamoku
        '
        appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance.TextHAlignAsString = "Center"
        appearance.TextVAlignAsString = "Middle"
        Me.lblKamoku.Appearance = appearance
        Me.lblKamoku.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.JustifyFull = True
        Me.lblKamoku.JustifyPaddingLeft = 50
        Me.lblKamoku.JustifyPaddingRight = 50
        Me.lblKamoku.Location = New System.Drawing.Point(2, 2)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New System.Drawing.Size(171, 62)
        Me.lblKamoku.TabIndex = 901
        Me.lblKamoku.Text = "科目"
        '
        'lblYen5
        '
        Appearance176.TextHAlignAsString = "Center"
        Appearance176.TextVAlignAsString = "Middle"
        Me.lblYen5.Appearance = Appearance176
        Me.lblYen5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen5.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen5.Location = New System.Drawing.Point(871, 67)
        Me.lblYen5.Name = "lblYen5"
        Me.lblYen5.Size = New System.Drawing.Size(16, 15)
        Me.lblYen5.TabIndex = 915
        Me.lblYen5.Text = "円"
        '
        'lblYen4
        '
        Appearance175.TextHAlignAsString = "Center"
        Appearance175.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = Appearance175
        Me.lblYen4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen4.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(728, 67)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(16, 15)
        Me.lblYen4.TabIndex = 914
        Me.lblYen4.Text = "円"
        '
        'lblYen3
        '
        Appearance177.TextHAlignAsString = "Center"
        Appearance177.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance177
        Me.lblYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen3.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(585, 67)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(16, 15)
        Me.lblYen3.TabIndex = 913
        Me.lblYen3.Text = "円"
        '
        'lblYen2
        '
        Appearance178.TextHAlignAsString = "Center"
        Appearance178.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance178
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(442, 67)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(16, 15)
        Me.lblYen2.TabIndex = 912
        Me.lblYen2.Text = "円"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 64)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(888, 2)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblYen1
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance32
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(298, 67)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(16, 15)
    End Sub


End Class
