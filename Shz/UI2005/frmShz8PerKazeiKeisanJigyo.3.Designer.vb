Partial Public Class frmShz8PerKazeiKeisanJigyo
Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtJigyoKazei29D
        '
        Me.txtJigyoKazei29D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei29D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei29D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei29D.Location = New System.Drawing.Point(605, 1223)
        Me.txtJigyoKazei29D.MaxValue = CType(99999999999999.0R, Decimal)
        Me.txtJigyoKazei29D.MinValue = CType(-99999999999999.0R, Decimal)
        Me.txtJigyoKazei29D.Name = "txtJigyoKazei29D"
        Me.txtJigyoKazei29D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei29D.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei29D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei29D.TabIndex = 113
        Me.txtJigyoKazei29D.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei29D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei29D.Value = Nothing
        '
        'txtJigyoKazei29C
        '
        Me.txtJigyoKazei29C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei29C.CalculateValue = CType(0, Long)
        Me.txtJigyoKazei29C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei29C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei29C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei29C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei29C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei29C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei29C.Location = New System.Drawing.Point(462, 1223)
        Me.txtJigyoKazei29C.MaxValue = CType(99999999999999.0R, Decimal)
        Me.txtJigyoKazei29C.MinValue = CType(-99999999999999.0R, Decimal)
        Me.txtJigyoKazei29C.Name = "txtJigyoKazei29C"
        Me.txtJigyoKazei29C.ReadOnly = True
        Me.txtJigyoKazei29C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei29C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei29C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei29C.TabIndex = 112
        Me.txtJigyoKazei29C.TabStop = False
        Me.txtJigyoKazei29C.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei29C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei29C.Value = Nothing
        '
        'txtJigyoKazei29B
        '
        Me.txtJigyoKazei29B.CalculateValue = CType(0, Long)
        Me.txtJigyoKazei29B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei29B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei29B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei29B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei29B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei29B.Location = New System.Drawing.Point(319, 1223)
        Me.txtJigyoKazei29B.MaxValue = CType(99999999999999.0R, Decimal)
        Me.txtJigyoKazei29B.MinValue = CType(-99999999999999.0R, Decimal)
        Me.txtJigyoKazei29B.Name = "txtJigyoKazei29B"
        Me.txtJigyoKazei29B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei29B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei29B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei29B.TabIndex = 111
        Me.txtJigyoKazei29B.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei29B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei29B.Value = Nothing
        '
        'txtJigyoKazei29A
        '
        Me.txtJigyoKazei29A.CalculateValue = CType(0, Long)
        Me.txtJigyoKazei29A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei29A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei29A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei29A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei29A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei29A.Location = New System.Drawing.Point(176, 1223)
        Me.txtJigyoKazei29A.MaxValue = CType(99999999999999.0R, Decimal)
        Me.txtJigyoKazei29A.MinValue = CType(-99999999999999.0R, Decimal)
        Me.txtJigyoKazei29A.Name = "txtJigyoKazei29A"
        Me.txtJigyoKazei29A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei29A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei29A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei29A.TabIndex = 110
        Me.txtJigyoKazei29A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei29A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei29A.Value = Nothing
        '
        'lblJigyoKazei29x2
        '
        Me.lblJigyoKazei29x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei29x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei29x2.IsEllipse = True
        Me.lblJigyoKazei29x2.Location = New System.Drawing.Point(156, 1229)
        Me.lblJigyoKazei29x2.Name = "lblJigyoKazei29x2"
        Me.lblJigyoKazei29x2.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei29x2.TabIndex = 1159
        Me.lblJigyoKazei29x2.TabStop = False
        Me.lblJigyoKazei29x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei29x1
        '
        appearance35.TextHAlignAsString = "Center"
        appearance35.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei29x1.Appearance = appearance35
        Me.lblJigyoKazei29x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei29x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei29x1.Location = New System.Drawing.Point(152, 1215)
        Me.lblJigyoKazei29x1.Name = "lblJigyoKazei29x1"
        Me.lblJigyoKazei29x1.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei29x1.TabIndex = 1158
        Me.lblJigyoKazei29x1.Text = "29"
        '
        'txtJigyoKazeiName29
        '
        Me.txtJigyoKazeiName29.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazeiName29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName29.HighlightText = True
        Me.txtJigyoKazeiName29.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName29.Location = New System.Drawing.Point(30, 1223)
        Me.txtJigyoKazeiName29.MaxLength = 16
        Me.txtJigyoKazeiName29.Name = "txtJigyoKazeiName29"
        Me.txtJigyoKazeiName29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazeiName29.Size = New System.Drawing.Size(119, 24)
        Me.txtJigyoKazeiName29.TabIndex = 109
        Me.txtJigyoKazeiName29.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazeiName29.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtJigyoKazei28E
        '
        Me.txtJigyoKazei28E.CalculateValue = CType(0, Long)
        Me.txtJigyoKazei28E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei28E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei28E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28E.Location = New System.Drawing.Point(748, 1182)
        Me.txtJigyoKazei28E.MaxValue = CType(99999999999999.0R, Decimal)
        Me.txtJigyoKazei28E.MinValue = CType(-99999999999999.0R, Decimal)
        Me.txtJigyoKazei28E.Name = "txtJigyoKazei28E"
        Me.txtJigyoKazei28E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei28E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei28E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei28E.TabIndex = 108
        Me.txtJigyoKazei28E.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei28E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei28E.Value = Nothing
        '
        'txtJigyoKazei28D
        '
        Me.txtJigyoKazei28D.CalculateValue = CType(0, Long)
        Me.txtJigyoKazei28D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei28D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei28D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28D.Location = New System.Drawing.Point(605, 1182)
        Me.txtJigyoKazei28D.MaxValue = CType(99999999999999.0R, Decimal)
        Me.txtJigyoKazei28D.MinValue = CType(-99999999999999.0R, Decimal)
        Me.txtJigyoKazei28D.Name = "txtJigyoKazei28D"
        Me.txtJigyoKazei28D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei28D.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei28D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei28D.TabIndex = 107
        Me.txtJigyoKazei28D.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei28D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei28D.Value = Nothing
        '
        'txtJigyoKazei28C
        '
        Me.txtJigyoKazei28C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei28C.CalculateValue = CType(0, Long)
        Me.txtJigyoKazei28C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei28C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei28C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei28C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei28C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei28C.Location = New System.Drawing.Point(462, 1182)
        Me.txtJigyoKazei28C.MaxValue = CType(99999999999999.0R, Decimal)
        Me.txtJigyoKazei28C.MinValue = CType(-99999999999999.0R, Decimal)
        Me.txtJigyoKazei28C.Name = "txtJigyoKazei28C"
        Me.txtJigyoKazei28C.ReadOnly = True
        Me.txtJigyoKazei28C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei28C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei28C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei28C.TabIndex = 106
        Me.txtJigyoKazei28C.TabStop = False
        Me.txtJigyoKazei28C.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei28C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei28C.Value = Nothing
        '
        'txtJigyoKazei28B
        '
        Me.txtJigyoKazei28B.CalculateValue = CType(0, Long)
        Me.txtJigyoKazei28B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei28B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei28B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28B.Location = New System.Drawing.Point(319, 1182)
        Me.txtJigyoKazei28B.MaxValue = CType(99999999999999.0R, Decimal)
        Me.txtJigyoKazei28B.MinValue = CType(-99999999999999.0R, Decimal)
        Me.txtJigyoKazei28B.Name = "txtJigyoKazei28B"
        Me.txtJigyoKazei28B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei28B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei28B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei28B.TabIndex = 105
        Me.txtJigyoKazei28B.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei28B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei28B.Value = Nothing
        '
        'txtJigyoKazei28A
        '
        Me.txtJigyoKazei28A.CalculateValue = CType(0, Long)
        Me.txtJigyoKazei28A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei28A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei28A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28A.Location = New System.Drawing.Point(176, 1182)
        Me.txtJigyoKazei28A.MaxValue = CType(99999999999999.0R, Decimal)
        Me.txtJigyoKazei28A.MinValue = CType(-99999999999999.0R, Decimal)
        Me.txtJigyoKazei28A.Name = "txtJigyoKazei28A"
        Me.txtJigyoKazei28A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei28A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei28A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei28A.TabIndex = 104
        Me.txtJigyoKazei28A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei28A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei28A.Value = Nothing
        '
        'lblJigyoKazei28x2
        '
        Me.lblJigyoKazei28x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei28x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei28x2.IsEllipse = True
        Me.lblJigyoKazei28x2.Location = New System.Drawing.Point(156, 1188)
        Me.lblJigyoKazei28x2.Name = "lblJigyoKazei28x2"
        Me.lblJigyoKazei28x2.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei28x2.TabIndex = 1151
        Me.lblJigyoKazei28x2.TabStop = False
        Me.lblJigyoKazei28x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei28x1
        '
        appearance36.TextHAlignAsString = "Center"
        appearance36.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei28x1.Appearance = appearance36
        Me.lblJigyoKazei28x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei28x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei28x1.Location = New System.Drawing.Point(152, 1174)
        Me.lblJigyoKazei28x1.Name = "lblJigyoKazei28x1"
        Me.lblJigyoKazei28x1.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei28x1.TabIndex = 1150
        Me.lblJigyoKazei28x1.Text = "28"
        '
        'txtJigyoKazeiName28
        '
        Me.txtJigyoKazeiName28.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazeiName28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName28.HighlightText = True
        Me.txtJigyoKazeiName28.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName28.Location = New System.Drawing.Point(30, 1182)
        Me.txtJigyoKazeiName28.MaxLength = 16
        Me.txtJigyoKazeiName28.Name = "txtJigyoKazeiName28"
        Me.txtJigyoKazeiName28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazeiName28.Size = New System.Drawing.Size(119, 24)
        Me.txtJigyoKazeiName28.TabIndex = 103
        Me.txtJigyoKazeiName28.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazeiName28.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtJigyoKazei27E
        '
        Me.txtJigyoKazei27E.CalculateValue = CType(0, Long)
        Me.txtJigyoKazei27E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei27E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei27E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27E.Location = New System.Drawing.Point(748, 1141)
        Me.txtJigyoKazei27E.MaxValue = CType(99999999999999.0R, Decimal)
        Me.txtJigyoKazei27E.MinValue = CType(-99999999999999.0R, Decimal)
        Me.txtJigyoKazei27E.Name = "txtJigyoKazei27E"
        Me.txtJigyoKazei27E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei27E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei27E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei27E.TabIndex = 102
        Me.txtJigyoKazei27E.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei27E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei27E.Value = Nothing
        '
        'txtJigyoKazei27D
        '
        Me.txtJigyoKazei27D.CalculateValue = CType(0, Long)
        Me.txtJigyoKazei27D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei27D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei27D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27D.Location = New System.Drawing.Point(605, 1141)
        Me.txtJigyoKazei27D.MaxValue = CType(99999999999999.0R, Decimal)
        Me.txtJigyoKazei27D.MinValue = CType(-99999999999999.0R, Decimal)
        Me.txtJigyoKazei27D.Name = "txtJigyoKazei27D"
        Me.txtJigyoKazei27D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei27D.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei27D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei27D.TabIndex = 101
        Me.txtJigyoKazei27D.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei27D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei27D.Value = Nothing
        '
        'txtJigyoKazei27C
        '
        Me.txtJigyoKazei27C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei27C.CalculateValue = CType(0, Long)
        Me.txtJigyoKazei27C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei27C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei27C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei27C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei27C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei27C.Location = New System.Drawing.Point(462, 1141)
        Me.txtJigyoKazei27C.MaxValue = CType(99999999999999.0R, Decimal)
        Me.txtJigyoKazei27C.MinValue = CType(-99999999999999.0R, Decimal)
        Me.txtJigyoKazei27C.Name = "txtJigyoKazei27C"
        Me.txtJigyoKazei27C.ReadOnly = True
        Me.txtJigyoKazei27C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei27C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei27C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei27C.TabIndex = 100
        Me.txtJigyoKazei27C.TabStop = False
        Me.txtJigyoKazei27C.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei27C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei27C.Value = Nothing
        '
        'txtJigyoKazei27B
        '
        Me.txtJigyoKazei27B.CalculateValue = CType(0, Long)
        Me.txtJigyoKazei27B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei27B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei27B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27B.Location = New System.Drawing.Point(319, 1141)
        Me.txtJigyoKazei27B.MaxValue = CType(99999999999999.0R, Decimal)
        Me.txtJigyoKazei27B.MinValue = CType(-99999999999999.0R, Decimal)
        Me.txtJigyoKazei27B.Name = "txtJigyoKazei27B"
        Me.txtJigyoKazei27B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei27B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei27B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtJigyoKazei27B.TabIndex = 99
    End Sub

End Class
