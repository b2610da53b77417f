Partial Public Class frmShzV272KazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase

    'メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtNogyoKazei16A
        '
        Me.txtNogyoKazei16A.Name = "txtNogyoKazei16A"
        Me.txtNogyoKazei16A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei16A.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei16A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei16A.TabIndex = 52
        Me.txtNogyoKazei16A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei16A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei16A.Value = Nothing
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine87.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine87.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine87.Location = New System.Drawing.Point(217, 429)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine87.TabIndex = 1065
        Me.JalnorexLine87.TabStop = False
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine80.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine80.LineType = CType(8, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine80.Location = New System.Drawing.Point(381, 406)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine80.TabIndex = 1064
        Me.JalnorexLine80.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine81.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine81.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine81.Location = New System.Drawing.Point(380, 405)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine81.TabIndex = 1063
        Me.JalnorexLine81.TabStop = False
        '
        'txtNogyoKazei15C
        '
        Me.txtNogyoKazei15C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei15C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei15C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei15C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei15C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei15C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei15C.Location = New System.Drawing.Point(545, 407)
        Me.txtNogyoKazei15C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei15C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei15C.Name = "txtNogyoKazei15C"
        Me.txtNogyoKazei15C.ReadOnly = True
        Me.txtNogyoKazei15C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei15C.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei15C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15C.TabIndex = 51
        Me.txtNogyoKazei15C.TabStop = False
        Me.txtNogyoKazei15C.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei15C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei15C.Value = Nothing
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine82.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine82.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine82.Location = New System.Drawing.Point(543, 405)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine82.TabIndex = 1061
        Me.JalnorexLine82.TabStop = False
        '
        'txtNogyoKazei15A
        '
        Me.txtNogyoKazei15A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei15A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei15A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei15A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei15A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei15A.Location = New System.Drawing.Point(219, 407)
        Me.txtNogyoKazei15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei15A.Name = "txtNogyoKazei15A"
        Me.txtNogyoKazei15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei15A.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15A.TabIndex = 49
        Me.txtNogyoKazei15A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei15A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei15A.Value = Nothing
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine83.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine83.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine83.Location = New System.Drawing.Point(217, 405)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine83.TabIndex = 1059
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine76.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine76.LineType = CType(8, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine76.Location = New System.Drawing.Point(381, 382)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine76.TabIndex = 1058
        Me.JalnorexLine76.TabStop = False
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine77.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine77.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine77.Location = New System.Drawing.Point(380, 381)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine77.TabIndex = 1057
        Me.JalnorexLine77.TabStop = False
        '
        'txtNogyoKazei14C
        '
        Me.txtNogyoKazei14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei14C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei14C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei14C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei14C.Location = New System.Drawing.Point(545, 383)
        Me.txtNogyoKazei14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei14C.Name = "txtNogyoKazei14C"
        Me.txtNogyoKazei14C.ReadOnly = True
        Me.txtNogyoKazei14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei14C.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei14C.TabIndex = 48
        Me.txtNogyoKazei14C.TabStop = False
        Me.txtNogyoKazei14C.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei14C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei14C.Value = Nothing
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine78.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine78.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine78.Location = New System.Drawing.Point(543, 381)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine78.TabIndex = 1055
        Me.JalnorexLine78.TabStop = False
        '
        'txtNogyoKazei14A
        '
        Me.txtNogyoKazei14A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei14A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei14A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei14A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei14A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei14A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei14A.Location = New System.Drawing.Point(219, 383)
        Me.txtNogyoKazei14A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei14A.Name = "txtNogyoKazei14A"
        Me.txtNogyoKazei14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei14A.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei14A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei14A.TabIndex = 46
        Me.txtNogyoKazei14A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei14A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei14A.Value = Nothing
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine79.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine79.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine79.Location = New System.Drawing.Point(217, 381)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine79.TabIndex = 1053
        Me.JalnorexLine79.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine74.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine74.LineType = CType(8, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine74.Location = New System.Drawing.Point(382, 358)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(161, 23)
        Me.JalnorexLine74.TabIndex = 1052
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine75.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine75.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine75.Location = New System.Drawing.Point(380, 357)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine75.TabIndex = 1051
        Me.JalnorexLine75.TabStop = False
        '
        'txtNogyoKazei13C
        '
        Me.txtNogyoKazei13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei13C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei13C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei13C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei13C.Location = New System.Drawing.Point(545, 359)
        Me.txtNogyoKazei13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei13C.Name = "txtNogyoKazei13C"
        Me.txtNogyoKazei13C.ReadOnly = True
        Me.txtNogyoKazei13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei13C.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei13C.TabIndex = 45
        Me.txtNogyoKazei13C.TabStop = False
        Me.txtNogyoKazei13C.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei13C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei13C.Value = Nothing
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine73.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine73.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine73.Location = New System.Drawing.Point(543, 357)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine73.TabIndex = 1049
        Me.JalnorexLine73.TabStop = False
        '
        'txtNogyoKazei13A
        '
        Me.txtNogyoKazei13A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei13A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei13A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei13A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei13A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei13A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei13A.Location = New System.Drawing.Point(219, 359)
        Me.txtNogyoKazei13A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei13A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei13A.Name = "txtNogyoKazei13A"
        Me.txtNogyoKazei13A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei13A.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei13A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei13A.TabIndex = 43
        Me.txtNogyoKazei13A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei13A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei13A.Value = Nothing
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine72.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine72.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine72.Location = New System.Drawing.Point(217, 357)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine72.TabIndex = 1047
        Me.JalnorexLine72.TabStop = False
        '
        'txtNogyoKazei12C
        '
        Me.txtNogyoKazei12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei12C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei12C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei12C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei12C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei12C.Location = New System.Drawing.Point(545, 335)
        Me.txtNogyoKazei12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei12C.Name = "txtNogyoKazei12C"
        Me.txtNogyoKazei12C.ReadOnly = True
        Me.txtNogyoKazei12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei12C.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12C.TabIndex = 42
        Me.txtNogyoKazei12C.TabStop = False
        Me.txtNogyoKazei12C.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei12C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei12C.Value = Nothing
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine69.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine69.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine69.Location = New System.Drawing.Point(543, 333)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine69.TabIndex = 1045
        Me.JalnorexLine69.TabStop = False
        '
        'txtNogyoKazei12B
        '
        Me.txtNogyoKazei12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei12B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei12B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei12B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei12B.Location = New System.Drawing.Point(382, 335)
        Me.txtNogyoKazei12B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei12B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei12B.Name = "txtNogyoKazei12B"
        Me.txtNogyoKazei12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei12B.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei12B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12B.TabIndex = 41
        Me.txtNogyoKazei12B.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei12B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei12B.Value = Nothing
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine70.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine70.Location = New System.Drawing.Point(380, 333)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine70.TabIndex = 1043
        Me.JalnorexLine70.TabStop = False
        '
        'txtNogyoKazei12A
        '
        Me.txtNogyoKazei12A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei12A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei12A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei12A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei12A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei12A.Location = New System.Drawing.Point(219, 335)
        Me.txtNogyoKazei12A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei12A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei12A.Name = "txtNogyoKazei12A"
        Me.txtNogyoKazei12A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei12A.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei12A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12A.TabIndex = 40
        Me.txtNogyoKazei12A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei12A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei12A.Value = Nothing
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine71.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine71.Location = New System.Drawing.Point(217, 333)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine71.TabIndex = 1041
        Me.JalnorexLine71.TabStop = False
        '
        'txtNogyoKazei11C
        '
        Me.txtNogyoKazei11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei11C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei11C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei11C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei11C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei11C.Location = New System.Drawing.Point(545, 311)
        Me.txtNogyoKazei11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei11C.Name = "txtNogyoKazei11C"
        Me.txtNogyoKazei11C.ReadOnly = True
        Me.txtNogyoKazei11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei11C.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei11C.TabIndex = 39
        Me.txtNogyoKazei11C.TabStop = False
        Me.txtNogyoKazei11C.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei11C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei11C.Value = Nothing
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine66.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine66.Location = New System.Drawing.Point(543, 309)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine66.TabIndex = 1039
        Me.JalnorexLine66.TabStop = False
        '
        'txtNogyoKazei11B
        '
        Me.txtNogyoKazei11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei11B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")

    End Sub


End Class
