Imports Jalnorex.Ixvorio.Framework.UI
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.Misc

Partial Public Class frmShz10PerKazeiJigyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'NOTE: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim appearance393 As New Infragistics.Win.Appearance
        Dim appearance394 As New Infragistics.Win.Appearance
        Dim appearance395 As New Infragistics.Win.Appearance
        '
        'txtJigyoKazei29A
        '
        Me.txtJigyoKazei29A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei29A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei29A.Location = New System.Drawing.Point(176, 1250)
        Me.txtJigyoKazei29A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei29A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei29A.Name = "txtJigyoKazei29A"
        Me.txtJigyoKazei29A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei29A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei29A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei29A.TabIndex = 129
        Me.txtJigyoKazei29A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei29A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei29A.Value = Nothing
        '
        'lblJigyoKazei29x2
        '
        Me.lblJigyoKazei29x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei29x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei29x2.IsEllipse = True
        Me.lblJigyoKazei29x2.Location = New System.Drawing.Point(156, 1256)
        Me.lblJigyoKazei29x2.Name = "lblJigyoKazei29x2"
        Me.lblJigyoKazei29x2.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei29x2.TabIndex = 1159
        Me.lblJigyoKazei29x2.TabStop = False
        Me.lblJigyoKazei29x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei29x1
        '
        appearance393.TextHAlignAsString = "Center"
        appearance393.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei29x1.Appearance = appearance393
        Me.lblJigyoKazei29x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei29x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei29x1.Location = New System.Drawing.Point(152, 1242)
        Me.lblJigyoKazei29x1.Name = "lblJigyoKazei29x1"
        Me.lblJigyoKazei29x1.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei29x1.TabIndex = 1158
        Me.lblJigyoKazei29x1.Text = "29"
        '
        'txtJigyoKazeiName29
        '
        Me.txtJigyoKazeiName29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName29.HighlightText = True
        Me.txtJigyoKazeiName29.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName29.Location = New System.Drawing.Point(30, 1250)
        Me.txtJigyoKazeiName29.MaxLength = 16
        Me.txtJigyoKazeiName29.Name = "txtJigyoKazeiName29"
        Me.txtJigyoKazeiName29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazeiName29.Size = New System.Drawing.Size(119, 24)
        Me.txtJigyoKazeiName29.TabIndex = 128
        Me.txtJigyoKazeiName29.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtJigyoKazei28E
        '
        Me.txtJigyoKazei28E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei28E.ClearAction = GrapeCity.Win.Input.ClearAction.SetAbsoluteDefaultValue
        Me.txtJigyoKazei28E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28E.Location = New System.Drawing.Point(748, 1209)
        Me.txtJigyoKazei28E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei28E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei28E.Name = "txtJigyoKazei28E"
        Me.txtJigyoKazei28E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei28E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei28E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28E.TabIndex = 126
        Me.txtJigyoKazei28E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei28E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei28E.Value = Nothing
        '
        'txtJigyoKazei28D
        '
        Me.txtJigyoKazei28D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei28D.ClearAction = GrapeCity.Win.Input.ClearAction.SetAbsoluteDefaultValue
        Me.txtJigyoKazei28D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28D.Location = New System.Drawing.Point(606, 1209)
        Me.txtJigyoKazei28D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei28D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei28D.Name = "txtJigyoKazei28D"
        Me.txtJigyoKazei28D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei28D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei28D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28D.TabIndex = 125
        Me.txtJigyoKazei28D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei28D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei28D.Value = Nothing
        '
        'txtJigyoKazei28C
        '
        Me.txtJigyoKazei28C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei28C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei28C.ClearAction = GrapeCity.Win.Input.ClearAction.SetAbsoluteDefaultValue
        Me.txtJigyoKazei28C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei28C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei28C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei28C.Location = New System.Drawing.Point(462, 1209)
        Me.txtJigyoKazei28C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei28C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei28C.Name = "txtJigyoKazei28C"
        Me.txtJigyoKazei28C.ReadOnly = True
        Me.txtJigyoKazei28C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei28C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei28C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28C.TabIndex = 124
        Me.txtJigyoKazei28C.TabStop = False
        Me.txtJigyoKazei28C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei28C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei28C.Value = Nothing
        '
        'txtJigyoKazei28B
        '
        Me.txtJigyoKazei28B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei28B.ClearAction = GrapeCity.Win.Input.ClearAction.SetAbsoluteDefaultValue
        Me.txtJigyoKazei28B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28B.Location = New System.Drawing.Point(319, 1209)
        Me.txtJigyoKazei28B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei28B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei28B.Name = "txtJigyoKazei28B"
        Me.txtJigyoKazei28B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei28B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei28B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28B.TabIndex = 123
        Me.txtJigyoKazei28B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei28B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei28B.Value = Nothing
        '
        'txtJigyoKazei28A
        '
        Me.txtJigyoKazei28A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei28A.ClearAction = GrapeCity.Win.Input.ClearAction.SetAbsoluteDefaultValue
        Me.txtJigyoKazei28A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28A.Location = New System.Drawing.Point(176, 1209)
        Me.txtJigyoKazei28A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei28A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei28A.Name = "txtJigyoKazei28A"
        Me.txtJigyoKazei28A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei28A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei28A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28A.TabIndex = 122
        Me.txtJigyoKazei28A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei28A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei28A.Value = Nothing
        '
        'lblJigyoKazei28x2
        '
        Me.lblJigyoKazei28x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei28x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei28x2.IsEllipse = True
        Me.lblJigyoKazei28x2.Location = New System.Drawing.Point(156, 1215)
        Me.lblJigyoKazei28x2.Name = "lblJigyoKazei28x2"
        Me.lblJigyoKazei28x2.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei28x2.TabIndex = 1151
        Me.lblJigyoKazei28x2.TabStop = False
        Me.lblJigyoKazei28x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei28x1
        '
        appearance394.TextHAlignAsString = "Center"
        appearance394.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei28x1.Appearance = appearance394
        Me.lblJigyoKazei28x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei28x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei28x1.Location = New System.Drawing.Point(152, 1201)
        Me.lblJigyoKazei28x1.Name = "lblJigyoKazei28x1"
        Me.lblJigyoKazei28x1.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei28x1.TabIndex = 1150
        Me.lblJigyoKazei28x1.Text = "28"
        '
        'txtJigyoKazeiName28
        '
        Me.txtJigyoKazeiName28.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName28.HighlightText = True
        Me.txtJigyoKazeiName28.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName28.Location = New System.Drawing.Point(30, 1209)
        Me.txtJigyoKazeiName28.MaxLength = 16
        Me.txtJigyoKazeiName28.Name = "txtJigyoKazeiName28"
        Me.txtJigyoKazeiName28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazeiName28.Size = New System.Drawing.Size(119, 24)
        Me.txtJigyoKazeiName28.TabIndex = 121
        Me.txtJigyoKazeiName28.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtJigyoKazei27E
        '
        Me.txtJigyoKazei27E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei27E.ClearAction = GrapeCity.Win.Input.ClearAction.SetAbsoluteDefaultValue
        Me.txtJigyoKazei27E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27E.Location = New System.Drawing.Point(748, 1168)
        Me.txtJigyoKazei27E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei27E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei27E.Name = "txtJigyoKazei27E"
        Me.txtJigyoKazei27E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei27E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei27E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27E.TabIndex = 119
        Me.txtJigyoKazei27E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei27E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei27E.Value = Nothing
        '
        'txtJigyoKazei27D
        '
        Me.txtJigyoKazei27D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei27D.ClearAction = GrapeCity.Win.Input.ClearAction.SetAbsoluteDefaultValue
        Me.txtJigyoKazei27D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27D.Location = New System.Drawing.Point(606, 1168)
        Me.txtJigyoKazei27D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei27D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei27D.Name = "txtJigyoKazei27D"
        Me.txtJigyoKazei27D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei27D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei27D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27D.TabIndex = 118
        Me.txtJigyoKazei27D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei27D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei27D.Value = Nothing
        '
        'txtJigyoKazei27C
        '
        Me.txtJigyoKazei27C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei27C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei27C.ClearAction = GrapeCity.Win.Input.ClearAction.SetAbsoluteDefaultValue
        Me.txtJigyoKazei27C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei27C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei27C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei27C.Location = New System.Drawing.Point(462, 1168)
        Me.txtJigyoKazei27C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei27C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei27C.Name = "txtJigyoKazei27C"
        Me.txtJigyoKazei27C.ReadOnly = True
        Me.txtJigyoKazei27C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei27C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei27C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27C.TabIndex = 117
        Me.txtJigyoKazei27C.TabStop = False
        Me.txtJigyoKazei27C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei27C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei27C.Value = Nothing
        '
        'txtJigyoKazei27B
        '
        Me.txtJigyoKazei27B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei27B.ClearAction = GrapeCity.Win.Input.ClearAction.SetAbsoluteDefaultValue
        Me.txtJigyoKazei27B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27B.Location = New System.Drawing.Point(319, 1168)
        Me.txtJigyoKazei27B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei27B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei27B.Name = "txtJigyoKazei27B"
        Me.txtJigyoKazei27B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei27B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei27B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27B.TabIndex = 116
        Me.txtJigyoKazei27B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei27B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei27B.Value = Nothing
        '
        'txtJigyoKazei27A
        '
        Me.txtJigyoKazei27A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei27A.ClearAction = GrapeCity.Win.Input.ClearAction.SetAbsoluteDefaultValue
        Me.txtJigyoKazei27A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27A.Location = New System.Drawing.Point(176, 1168)
        Me.txtJigyoKazei27A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei27A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei27A.Name = "txtJigyoKazei27A"
        Me.txtJigyoKazei27A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei27A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei27A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27A.TabIndex = 115
        Me.txtJigyoKazei27A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei27A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei27A.Value = Nothing
        '
        'lblJigyoKazei27x2
        '
        Me.lblJigyoKazei27x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei27x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei27x2.IsEllipse = True
        Me.lblJigyoKazei27x2.Location = New System.Drawing.Point(156, 1174)
        Me.lblJigyoKazei27x2.Name = "lblJigyoKazei27x2"
        Me.lblJigyoKazei27x2.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei27x2.TabIndex = 1143
        Me.lblJigyoKazei27x2.TabStop = False
        Me.lblJigyoKazei27x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei27x1
        '
        appearance395.TextHAlignAsString = "Center"
        appearance395.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei27x1.Appearance = appearance395
        Me.lblJigyoKazei27x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei27x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei27x1.Location = New System.Drawing.Point(152, 1160)
        Me.lblJigyoKazei27x1.Name = "lblJigyoKazei27x1"
        Me.lblJigyoKazei27x1.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei27x1.TabIndex = 1142
        Me.lblJigyoKazei27x1.Text = "27"
        '
        'txtJigyoKazeiName27
        '
        Me.txtJigyoKazeiName27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName27.HighlightText = True
        Me.txtJigyoKazeiName27.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName27.Location = New System.Drawing.Point(30, 1168)
        Me.txtJigyoKazeiName27.MaxLength = 16
        Me.txtJigyoKazeiName27.Name = "txtJigyoKazeiName27"
        Me.txtJigyoKazeiName27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazeiName27.Size = New System.Drawing.Size(119, 24)
        Me.txtJigyoKazeiName27.TabIndex = 114
        Me.txtJigyoKazeiName27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtJigyoKazei26E
        '
        Me.txtJigyoKazei26E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei26E.ClearAction = GrapeCity.Win.Input.ClearAction.SetAbsoluteDefaultValue
        Me.txtJigyoKazei26E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei26E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26E.Location = New System.Drawing.Point(748, 1127)
        Me.txtJigyoKazei26E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei26E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei26E.Name = "txtJigyoKazei26E"
        Me.txtJigyoKazei26E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei26E.Size = New System.Drawing.Size(138, 24)
    End Sub

End Class
