Partial Public Class frmShz8PerShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim _Appearance274 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim _Appearance275 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim _Appearance276 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim _Appearance277 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim _Appearance278 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim _Appearance279 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim _Appearance280 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtIppanKingaku21
        '
        Me.txtIppanKingaku21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtIppanKingaku21.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku21.TabIndex = 20
        Me.txtIppanKingaku21.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtIppanKingaku21.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtIppanKingaku21.Value = Nothing
        '
        'txtIppanKingaku24
        '
        Me.txtIppanKingaku24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku24.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtIppanKingaku24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtIppanKingaku24.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku24.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtIppanKingaku24.Location = New System.Drawing.Point(216, 705)
        Me.txtIppanKingaku24.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku24.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku24.Name = "txtIppanKingaku24"
        Me.txtIppanKingaku24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtIppanKingaku24.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku24.TabIndex = 23
        Me.txtIppanKingaku24.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtIppanKingaku24.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtIppanKingaku24.Value = Nothing
        '
        'txtIppanKingaku19
        '
        Me.txtIppanKingaku19.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku19.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtIppanKingaku19.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku19.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku19.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku19.Location = New System.Drawing.Point(216, 562)
        Me.txtIppanKingaku19.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku19.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku19.Name = "txtIppanKingaku19"
        Me.txtIppanKingaku19.ReadOnly = True
        Me.txtIppanKingaku19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtIppanKingaku19.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku19.TabIndex = 18
        Me.txtIppanKingaku19.TabStop = False
        Me.txtIppanKingaku19.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtIppanKingaku19.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtIppanKingaku19.Value = Nothing
        '
        'txtIppanKingaku12
        '
        Me.txtIppanKingaku12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku12.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtIppanKingaku12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku12.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku12.Location = New System.Drawing.Point(216, 341)
        Me.txtIppanKingaku12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku12.Name = "txtIppanKingaku12"
        Me.txtIppanKingaku12.ReadOnly = True
        Me.txtIppanKingaku12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtIppanKingaku12.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku12.TabIndex = 11
        Me.txtIppanKingaku12.TabStop = False
        Me.txtIppanKingaku12.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtIppanKingaku12.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtIppanKingaku12.Value = Nothing
        '
        'txtIppanKingaku11
        '
        Me.txtIppanKingaku11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku11.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtIppanKingaku11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku11.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku11.Location = New System.Drawing.Point(216, 311)
        Me.txtIppanKingaku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku11.Name = "txtIppanKingaku11"
        Me.txtIppanKingaku11.ReadOnly = True
        Me.txtIppanKingaku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtIppanKingaku11.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku11.TabIndex = 10
        Me.txtIppanKingaku11.TabStop = False
        Me.txtIppanKingaku11.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtIppanKingaku11.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtIppanKingaku11.Value = Nothing
        '
        'txtIppanKingaku10
        '
        Me.txtIppanKingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku10.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtIppanKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtIppanKingaku10.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtIppanKingaku10.Location = New System.Drawing.Point(216, 284)
        Me.txtIppanKingaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku10.Name = "txtIppanKingaku10"
        Me.txtIppanKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtIppanKingaku10.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku10.TabIndex = 9
        Me.txtIppanKingaku10.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtIppanKingaku10.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtIppanKingaku10.Value = Nothing
        '
        'txtIppanKingaku9
        '
        Me.txtIppanKingaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku9.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtIppanKingaku9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku9.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku9.Location = New System.Drawing.Point(216, 257)
        Me.txtIppanKingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku9.Name = "txtIppanKingaku9"
        Me.txtIppanKingaku9.ReadOnly = True
        Me.txtIppanKingaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtIppanKingaku9.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku9.TabIndex = 8
        Me.txtIppanKingaku9.TabStop = False
        Me.txtIppanKingaku9.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtIppanKingaku9.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtIppanKingaku9.Value = Nothing
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine44.Location = New System.Drawing.Point(208, 730)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine44.TabIndex = 1351
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine43.Location = New System.Drawing.Point(208, 670)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine43.TabIndex = 1350
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine42.Location = New System.Drawing.Point(208, 640)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine42.TabIndex = 1349
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine41.Location = New System.Drawing.Point(208, 616)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine41.TabIndex = 1348
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine40.Location = New System.Drawing.Point(208, 587)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine40.TabIndex = 1347
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine39.Location = New System.Drawing.Point(208, 528)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine39.TabIndex = 1346
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine38.Location = New System.Drawing.Point(208, 390)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine38.TabIndex = 1345
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine37.Location = New System.Drawing.Point(208, 336)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine37.TabIndex = 1344
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine36.Location = New System.Drawing.Point(208, 306)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine36.TabIndex = 1343
        Me.JalnorexLine36.TabStop = False
        '
        'txtIppanKingaku1
        '
        Me.txtIppanKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtIppanKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku1.Location = New System.Drawing.Point(216, 44)
        Me.txtIppanKingaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku1.Name = "txtIppanKingaku1"
        Me.txtIppanKingaku1.ReadOnly = True
        Me.txtIppanKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtIppanKingaku1.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku1.TabIndex = 0
        Me.txtIppanKingaku1.Value = Nothing
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine30.Location = New System.Drawing.Point(384, 192)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine30.TabIndex = 1281
        Me.JalnorexLine30.TabStop = False
        '
        'lblIppanKingaku24x2
        '
        Me.lblIppanKingaku24x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblIppanKingaku24x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku24x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku24x2.IsEllipse = True
        Me.lblIppanKingaku24x2.Location = New System.Drawing.Point(190, 709)
        Me.lblIppanKingaku24x2.Name = "lblIppanKingaku24x2"
        Me.lblIppanKingaku24x2.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku24x2.TabIndex = 1334
        Me.lblIppanKingaku24x2.TabStop = False
        Me.lblIppanKingaku24x2.Text = "24"
        Me.lblIppanKingaku24x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango24
        '
        _Appearance274.BorderColor = System.Drawing.Color.Black
        _Appearance274.TextHAlignAsString = "Center"
        _Appearance274.TextVAlignAsString = "Middle"
        Me.lblBango24.Appearance = _Appearance274
        Me.lblBango24.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango24.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango24.Location = New System.Drawing.Point(384, 730)
        Me.lblBango24.Name = "lblBango24"
        Me.lblBango24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango24.Size = New System.Drawing.Size(25, 31)
        Me.lblBango24.TabIndex = 1331
        Me.lblBango24.Text = "59"
        '
        'lblIppanKingaku25x1
        '
        _Appearance275.BorderColor = System.Drawing.Color.Black
        _Appearance275.TextHAlignAsString = "Center"
        _Appearance275.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku25x1.Appearance = _Appearance275
        Me.lblIppanKingaku25x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku25x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku25x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku25x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku25x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku25x1.Location = New System.Drawing.Point(79, 730)
        Me.lblIppanKingaku25x1.Name = "lblIppanKingaku25x1"
        Me.lblIppanKingaku25x1.Size = New System.Drawing.Size(106, 31)
        Me.lblIppanKingaku25x1.TabIndex = 1329
        Me.lblIppanKingaku25x1.Text = "差　引　納　付譲　渡　割　額"
        '
        'lblIppanKingaku24x1
        '
        _Appearance276.BorderColor = System.Drawing.Color.Black
        _Appearance276.TextHAlignAsString = "Center"
        _Appearance276.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku24x1.Appearance = _Appearance276
        Me.lblIppanKingaku24x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku24x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku24x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku24x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku24x1.Location = New System.Drawing.Point(79, 700)
        Me.lblIppanKingaku24x1.Name = "lblIppanKingaku24x1"
        Me.lblIppanKingaku24x1.Size = New System.Drawing.Size(106, 31)
        Me.lblIppanKingaku24x1.TabIndex = 1328
        Me.lblIppanKingaku24x1.Text = "既　　確　　定譲　渡　割　額"
        '
        'lblBango23
        '
        _Appearance277.BorderColor = System.Drawing.Color.Black
        _Appearance277.TextHAlignAsString = "Center"
        _Appearance277.TextVAlignAsString = "Middle"
        Me.lblBango23.Appearance = _Appearance277
        Me.lblBango23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango23.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango23.Location = New System.Drawing.Point(384, 700)
        Me.lblBango23.Name = "lblBango23"
        Me.lblBango23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango23.Size = New System.Drawing.Size(25, 31)
        Me.lblBango23.TabIndex = 1326
        Me.lblBango23.Text = "58"
        '
        'lblShuseiShinkoku2
        '
        _Appearance278.BorderColor = System.Drawing.Color.Black
        _Appearance278.TextHAlignAsString = "Center"
        _Appearance278.TextVAlignAsString = "Middle"
        Me.lblShuseiShinkoku2.Appearance = _Appearance278
        Me.lblShuseiShinkoku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuseiShinkoku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShuseiShinkoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiShinkoku2.JustifyPaddingLeft = 5
        Me.lblShuseiShinkoku2.JustifyPaddingRight = 5
        Me.lblShuseiShinkoku2.Location = New System.Drawing.Point(5, 700)
        Me.lblShuseiShinkoku2.Name = "lblShuseiShinkoku2"
        Me.lblShuseiShinkoku2.Size = New System.Drawing.Size(75, 61)
        Me.lblShuseiShinkoku2.TabIndex = 1323
        Me.lblShuseiShinkoku2.Text = "この申告書　が修正申告である場合"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine19.Location = New System.Drawing.Point(208, 700)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine19.TabIndex = 1327
        Me.JalnorexLine19.TabStop = False
        '
        'lblIppanKingaku23x4
        '
        Me.lblIppanKingaku23x4.BackColor = System.Drawing.SystemColors.Control
        Me.lblIppanKingaku23x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku23x4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku23x4.IsEllipse = True
        Me.lblIppanKingaku23x4.Location = New System.Drawing.Point(190, 679)
        Me.lblIppanKingaku23x4.Name = "lblIppanKingaku23x4"
        Me.lblIppanKingaku23x4.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku23x4.TabIndex = 1320
        Me.lblIppanKingaku23x4.TabStop = False
        Me.lblIppanKingaku23x4.Text = "23"
        Me.lblIppanKingaku23x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango22
        '
        _Appearance279.BorderColor = System.Drawing.Color.Black
        _Appearance279.TextHAlignAsString = "Center"
        _Appearance279.TextVAlignAsString = "Middle"
        Me.lblBango22.Appearance = _Appearance279
        Me.lblBango22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango22.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango22.Location = New System.Drawing.Point(384, 670)
        Me.lblBango22.Name = "lblBango22"
        Me.lblBango22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango22.Size = New System.Drawing.Size(25, 31)
        Me.lblBango22.TabIndex = 1317
        Me.lblBango22.Text = "57"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine18.Location = New System.Drawing.Point(184, 670)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(25, 31)
        Me.JalnorexLine18.TabIndex = 1321
        Me.JalnorexLine18.TabStop = False
        '
        'lblIppanKingaku22x4
        '
        Me.lblIppanKingaku22x4.BackColor = System.Drawing.SystemColors.Control
        Me.lblIppanKingaku22x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku22x4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku22x4.IsEllipse = True
        Me.lblIppanKingaku22x4.Location = New System.Drawing.Point(190, 649)
        Me.lblIppanKingaku22x4.Name = "lblIppanKingaku22x4"
        Me.lblIppanKingaku22x4.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku22x4.TabIndex = 1313
        Me.lblIppanKingaku22x4.TabStop = False
        Me.lblIppanKingaku22x4.Text = "22"
        Me.lblIppanKingaku22x4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango21
        '
        _Appearance280.BorderColor = System.Drawing.Color.Black
        _Appearance280.TextHAlignAsString = "Center"
        _Appearance280.TextVAlignAsString = "Middle"
        Me.lblBango21.Appearance = _Appearance280
        Me.lblBango21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango21.Location = New System.Drawing.Point(384, 640)
        Me.lblBango21.Name = "lblBango21"
        Me.lblBango21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango21.Size = New System.Drawing.Size(25, 31)
        Me.lblBango21.TabIndex = 1309
        Me.lblBango21.Text = "56"
        '
        'lblIppanKingaku21x2
        '
        Me.lblIppanKingaku21x2.BackColor = System.Drawing.Color.LightGray
        Me.lblIppanKingaku21x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku21x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku21x2.IsEllipse = True
        Me.lblIppanKingaku21x2.Location = New System.Drawing.Point(190, 622)
        Me.lblIppanKingaku21x2.Name = "lblIppanKingaku21x2"
        Me.lblIppanKingaku21x2.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku21x2.TabIndex = 1306
        Me.lblIppanKingaku21x2.TabStop = False
        Me.lblIppanKingaku21x2.Text = "21"
        Me.lblIppanKingaku21x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
