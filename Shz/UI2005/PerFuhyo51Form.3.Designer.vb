Partial Public Class frmShz10PerFuhyo51
    Inherits frmShz8PerTreePageBase

    '''<summary>
    ''' デザイナー サポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
    '
    'txtFhyo5_1Kingaku34X
    '
    Me.txtFhyo5_1Kingaku34X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku34X.Location = New System.Drawing.Point(359, 542)
    Me.txtFhyo5_1Kingaku34X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_1Kingaku34X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_1Kingaku34X.Name = "txtFhyo5_1Kingaku34X"
    Me.txtFhyo5_1Kingaku34X.ReadOnly = True
    Me.txtFhyo5_1Kingaku34X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {1024, 1024, 1024, 1024, 1, 2})
    Me.txtFhyo5_1Kingaku34X.Size = New System.Drawing.Size(138, 25)
    Me.txtFhyo5_1Kingaku34X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku34X.TabIndex = 147
    Me.txtFhyo5_1Kingaku34X.TabStop = False
    Me.txtFhyo5_1Kingaku34X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_1Kingaku34X.Value = Nothing
    '
    'txtFhyo5_1Kingaku33X
    '
    Me.txtFhyo5_1Kingaku33X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku33X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_1Kingaku33X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_1Kingaku33X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku33X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku33X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku33X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_1Kingaku33X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku33X.Location = New System.Drawing.Point(359, 501)
    Me.txtFhyo5_1Kingaku33X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_1Kingaku33X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_1Kingaku33X.Name = "txtFhyo5_1Kingaku33X"
    Me.txtFhyo5_1Kingaku33X.ReadOnly = True
    Me.txtFhyo5_1Kingaku33X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {1024, 1024, 1024, 1024, 1, 2})
    Me.txtFhyo5_1Kingaku33X.Size = New System.Drawing.Size(138, 25)
    Me.txtFhyo5_1Kingaku33X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku33X.TabIndex = 143
    Me.txtFhyo5_1Kingaku33X.TabStop = False
    Me.txtFhyo5_1Kingaku33X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_1Kingaku33X.Value = Nothing
    '
    'txtFhyo5_1Kingaku32X
    '
    Me.txtFhyo5_1Kingaku32X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku32X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_1Kingaku32X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_1Kingaku32X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku32X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku32X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku32X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_1Kingaku32X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku32X.Location = New System.Drawing.Point(359, 460)
    Me.txtFhyo5_1Kingaku32X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_1Kingaku32X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_1Kingaku32X.Name = "txtFhyo5_1Kingaku32X"
    Me.txtFhyo5_1Kingaku32X.ReadOnly = True
    Me.txtFhyo5_1Kingaku32X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {1024, 1024, 1024, 1024, 1, 2})
    Me.txtFhyo5_1Kingaku32X.Size = New System.Drawing.Size(138, 25)
    Me.txtFhyo5_1Kingaku32X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku32X.TabIndex = 139
    Me.txtFhyo5_1Kingaku32X.TabStop = False
    Me.txtFhyo5_1Kingaku32X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_1Kingaku32X.Value = Nothing
    '
    'txtFhyo5_1Kingaku31X
    '
    Me.txtFhyo5_1Kingaku31X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku31X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_1Kingaku31X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_1Kingaku31X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku31X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku31X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku31X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_1Kingaku31X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku31X.Location = New System.Drawing.Point(359, 419)
    Me.txtFhyo5_1Kingaku31X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_1Kingaku31X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_1Kingaku31X.Name = "txtFhyo5_1Kingaku31X"
    Me.txtFhyo5_1Kingaku31X.ReadOnly = True
    Me.txtFhyo5_1Kingaku31X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {1024, 1024, 1024, 1024, 1, 2})
    Me.txtFhyo5_1Kingaku31X.Size = New System.Drawing.Size(138, 25)
    Me.txtFhyo5_1Kingaku31X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku31X.TabIndex = 135
    Me.txtFhyo5_1Kingaku31X.TabStop = False
    Me.txtFhyo5_1Kingaku31X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_1Kingaku31X.Value = Nothing
    '
    'txtFhyo5_1Kingaku30X
    '
    Me.txtFhyo5_1Kingaku30X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku30X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_1Kingaku30X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_1Kingaku30X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku30X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku30X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku30X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_1Kingaku30X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku30X.Location = New System.Drawing.Point(359, 378)
    Me.txtFhyo5_1Kingaku30X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_1Kingaku30X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_1Kingaku30X.Name = "txtFhyo5_1Kingaku30X"
    Me.txtFhyo5_1Kingaku30X.ReadOnly = True
    Me.txtFhyo5_1Kingaku30X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {1024, 1024, 1024, 1024, 1, 2})
    Me.txtFhyo5_1Kingaku30X.Size = New System.Drawing.Size(138, 25)
    Me.txtFhyo5_1Kingaku30X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku30X.TabIndex = 131
    Me.txtFhyo5_1Kingaku30X.TabStop = False
    Me.txtFhyo5_1Kingaku30X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_1Kingaku30X.Value = Nothing
    '
    'txtFhyo5_1Kingaku29X
    '
    Me.txtFhyo5_1Kingaku29X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku29X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_1Kingaku29X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_1Kingaku29X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku29X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku29X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku29X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_1Kingaku29X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku29X.Location = New System.Drawing.Point(359, 337)
    Me.txtFhyo5_1Kingaku29X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_1Kingaku29X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_1Kingaku29X.Name = "txtFhyo5_1Kingaku29X"
    Me.txtFhyo5_1Kingaku29X.ReadOnly = True
    Me.txtFhyo5_1Kingaku29X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {1024, 1024, 1024, 1024, 1, 2})
    Me.txtFhyo5_1Kingaku29X.Size = New System.Drawing.Size(138, 25)
    Me.txtFhyo5_1Kingaku29X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku29X.TabIndex = 127
    Me.txtFhyo5_1Kingaku29X.TabStop = False
    Me.txtFhyo5_1Kingaku29X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_1Kingaku29X.Value = Nothing
    '
    'txtFhyo5_1Kingaku28X
    '
    Me.txtFhyo5_1Kingaku28X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku28X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_1Kingaku28X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_1Kingaku28X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku28X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku28X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku28X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_1Kingaku28X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku28X.Location = New System.Drawing.Point(359, 296)
    Me.txtFhyo5_1Kingaku28X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_1Kingaku28X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_1Kingaku28X.Name = "txtFhyo5_1Kingaku28X"
    Me.txtFhyo5_1Kingaku28X.ReadOnly = True
    Me.txtFhyo5_1Kingaku28X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {1024, 1024, 1024, 1024, 1, 2})
    Me.txtFhyo5_1Kingaku28X.Size = New System.Drawing.Size(138, 25)
    Me.txtFhyo5_1Kingaku28X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku28X.TabIndex = 123
    Me.txtFhyo5_1Kingaku28X.TabStop = False
    Me.txtFhyo5_1Kingaku28X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_1Kingaku28X.Value = Nothing
    '
    'txtFhyo5_1Kingaku27X
    '
    Me.txtFhyo5_1Kingaku27X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku27X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_1Kingaku27X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_1Kingaku27X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku27X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku27X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku27X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_1Kingaku27X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku27X.Location = New System.Drawing.Point(359, 255)
    Me.txtFhyo5_1Kingaku27X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_1Kingaku27X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_1Kingaku27X.Name = "txtFhyo5_1Kingaku27X"
    Me.txtFhyo5_1Kingaku27X.ReadOnly = True
    Me.txtFhyo5_1Kingaku27X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {1024, 1024, 1024, 1024, 1, 2})
    Me.txtFhyo5_1Kingaku27X.Size = New System.Drawing.Size(138, 25)
    Me.txtFhyo5_1Kingaku27X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku27X.TabIndex = 119
    Me.txtFhyo5_1Kingaku27X.TabStop = False
    Me.txtFhyo5_1Kingaku27X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_1Kingaku27X.Value = Nothing
    '
    'txtFhyo5_1Kingaku26X
    '
    Me.txtFhyo5_1Kingaku26X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku26X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_1Kingaku26X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_1Kingaku26X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku26X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku26X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku26X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_1Kingaku26X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku26X.Location = New System.Drawing.Point(359, 214)
    Me.txtFhyo5_1Kingaku26X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_1Kingaku26X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_1Kingaku26X.Name = "txtFhyo5_1Kingaku26X"
    Me.txtFhyo5_1Kingaku26X.ReadOnly = True
    Me.txtFhyo5_1Kingaku26X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {1024, 1024, 1024, 1024, 1, 2})
    Me.txtFhyo5_1Kingaku26X.Size = New System.Drawing.Size(138, 25)
    Me.txtFhyo5_1Kingaku26X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku26X.TabIndex = 115
    Me.txtFhyo5_1Kingaku26X.TabStop = False
    Me.txtFhyo5_1Kingaku26X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_1Kingaku26X.Value = Nothing
    '
    'txtFhyo5_1Kingaku25X
    '
    Me.txtFhyo5_1Kingaku25X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku25X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_1Kingaku25X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_1Kingaku25X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku25X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku25X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku25X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_1Kingaku25X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku25X.Location = New System.Drawing.Point(359, 173)
    Me.txtFhyo5_1Kingaku25X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_1Kingaku25X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_1Kingaku25X.Name = "txtFhyo5_1Kingaku25X"
    Me.txtFhyo5_1Kingaku25X.ReadOnly = True
    Me.txtFhyo5_1Kingaku25X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {1024, 1024, 1024, 1024, 1, 2})
    Me.txtFhyo5_1Kingaku25X.Size = New System.Drawing.Size(138, 25)
    Me.txtFhyo5_1Kingaku25X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku25X.TabIndex = 111
    Me.txtFhyo5_1Kingaku25X.TabStop = False
    Me.txtFhyo5_1Kingaku25X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_1Kingaku25X.Value = Nothing
    '
    'txtFhyo5_1Kingaku24X
    '
    Me.txtFhyo5_1Kingaku24X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku24X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_1Kingaku24X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_1Kingaku24X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku24X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku24X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku24X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_1Kingaku24X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku24X.Location = New System.Drawing.Point(359, 132)
    Me.txtFhyo5_1Kingaku24X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_1Kingaku24X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_1Kingaku24X.Name = "txtFhyo5_1Kingaku24X"
    Me.txtFhyo5_1Kingaku24X.ReadOnly = True
    Me.txtFhyo5_1Kingaku24X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {1024, 1024, 1024, 1024, 1, 2})
    Me.txtFhyo5_1Kingaku24X.Size = New System.Drawing.Size(138, 25)
    Me.txtFhyo5_1Kingaku24X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku24X.TabIndex = 107
    Me.txtFhyo5_1Kingaku24X.TabStop = False
    Me.txtFhyo5_1Kingaku24X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_1Kingaku24X.Value = Nothing
    '
    'txtFhyo5_1Kingaku23X
    '
    Me.txtFhyo5_1Kingaku23X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku23X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_1Kingaku23X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_1Kingaku23X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku23X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku23X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku23X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_1Kingaku23X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku23X.Location = New System.Drawing.Point(359, 91)
    Me.txtFhyo5_1Kingaku23X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_1Kingaku23X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_1Kingaku23X.Name = "txtFhyo5_1Kingaku23X"
    Me.txtFhyo5_1Kingaku23X.ReadOnly = True
    Me.txtFhyo5_1Kingaku23X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {1024, 1024, 1024, 1024, 1, 2})
    Me.txtFhyo5_1Kingaku23X.Size = New System.Drawing.Size(138, 25)
    Me.txtFhyo5_1Kingaku23X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku23X.TabIndex = 103
    Me.txtFhyo5_1Kingaku23X.TabStop = False
    Me.txtFhyo5_1Kingaku23X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_1Kingaku23X.Value = Nothing
    '
    'txtFhyo5_1Kingaku22X
    '
    Me.txtFhyo5_1Kingaku22X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku22X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_1Kingaku22X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_1Kingaku22X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku22X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku22X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku22X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_1Kingaku22X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku22X.Location = New System.Drawing.Point(359, 56)
    Me.txtFhyo5_1Kingaku22X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_1Kingaku22X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_1Kingaku22X.Name = "txtFhyo5_1Kingaku22X"
    Me.txtFhyo5_1Kingaku22X.ReadOnly = True
    Me.txtFhyo5_1Kingaku22X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {1024, 1024, 1024, 1024, 1, 2})
    Me.txtFhyo5_1Kingaku22X.Size = New System.Drawing.Size(138, 25)
    Me.txtFhyo5_1Kingaku22X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku22X.TabIndex = 99
    Me.txtFhyo5_1Kingaku22X.TabStop = False
    Me.txtFhyo5_1Kingaku22X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_1Kingaku22X.Value = Nothing
    '
    'JalnorexLine83
    '
    Me.JalnorexLine83.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine83.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
    Me.JalnorexLine83.Location = New System.Drawing.Point(157, 42)
    Me.JalnorexLine83.Name = "JalnorexLine83"
    Me.JalnorexLine83.Size = New System.Drawing.Size(1, 615)
    Me.JalnorexLine83.TabIndex = 694
    Me.JalnorexLine83.TabStop = False
    '
    'JalnorexLine78
    '
    Me.JalnorexLine78.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine78.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
    Me.JalnorexLine78.Location = New System.Drawing.Point(336, 42)
    Me.JalnorexLine78.Name = "JalnorexLine78"
    Me.JalnorexLine78.Size = New System.Drawing.Size(1, 615)
    Me.JalnorexLine78.TabIndex = 687
    Me.JalnorexLine78.TabStop = False
    '
    'txtFhyo5_1Kingaku36F
    '
    Me.txtFhyo5_1Kingaku36F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku36F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_1Kingaku36F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_1Kingaku36F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_1Kingaku36F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku36F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_1Kingaku36F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_1Kingaku36F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_1Kingaku36F.Location = New System.Drawing.Point(788, 624)
    Me.txtFhyo5_1Kingaku36F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    End Sub

End Class
