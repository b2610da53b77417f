Partial Public Class frmShz8PerFuhyo22
    Inherits frmShz8PerTreePageBase

#Region "このクラスのコントロール初期化処理を記述: InitializeComponentPart6"

    '****************************************************************************************************
    '  機能：頁のデフォルトの初期化を行うメソッド
    ' 
    '  備考：このメソッド内でコントロールのプロパティの初期設定を行います。
    '****************************************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        '  ============================================================
        '  txtFhyo22Kingaku13D
        '  ============================================================
        Me.txtFhyo22Kingaku13D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo22Kingaku13D, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtFhyo22Kingaku13D, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo22Kingaku13D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo22Kingaku13D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku13D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku13D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku13D.Location = New System.Drawing.Point(432, 584)
        Me.txtFhyo22Kingaku13D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku13D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku13D.Name = "txtFhyo22Kingaku13D"
        CType(Me.txtFhyo22Kingaku13D, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtFhyo22Kingaku13D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku13D.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtFhyo22Kingaku13D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku13D.TabIndex = 37
        Me.txtFhyo22Kingaku13D.TabStop = False
        CType(Me.txtFhyo22Kingaku13D, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtFhyo22Kingaku13D, GrapeCity.Win.Input.Number).Value = Nothing
        '  ============================================================
        '  txtFhyo22Kingaku12D
        '  ============================================================
        CType(Me.txtFhyo22Kingaku12D, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku12D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo22Kingaku12D, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtFhyo22Kingaku12D, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo22Kingaku12D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo22Kingaku12D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku12D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku12D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku12D.Location = New System.Drawing.Point(432, 543)
        Me.txtFhyo22Kingaku12D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku12D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku12D.Name = "txtFhyo22Kingaku12D"
        CType(Me.txtFhyo22Kingaku12D, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtFhyo22Kingaku12D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku12D.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtFhyo22Kingaku12D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku12D.TabIndex = 33
        Me.txtFhyo22Kingaku12D.TabStop = False
        CType(Me.txtFhyo22Kingaku12D, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtFhyo22Kingaku12D, GrapeCity.Win.Input.Number).Value = Nothing
        '  ============================================================
        '  txtFhyo22Kingaku11D
        '  ============================================================
        CType(Me.txtFhyo22Kingaku11D, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku11D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo22Kingaku11D, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtFhyo22Kingaku11D, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo22Kingaku11D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo22Kingaku11D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku11D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku11D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku11D.Location = New System.Drawing.Point(432, 502)
        Me.txtFhyo22Kingaku11D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku11D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku11D.Name = "txtFhyo22Kingaku11D"
        CType(Me.txtFhyo22Kingaku11D, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtFhyo22Kingaku11D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku11D.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtFhyo22Kingaku11D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku11D.TabIndex = 29
        Me.txtFhyo22Kingaku11D.TabStop = False
        CType(Me.txtFhyo22Kingaku11D, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtFhyo22Kingaku11D, GrapeCity.Win.Input.Number).Value = Nothing
        '  ============================================================
        '  txtFhyo22Kingaku10D
        '  ============================================================
        CType(Me.txtFhyo22Kingaku10D, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku10D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo22Kingaku10D, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtFhyo22Kingaku10D, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo22Kingaku10D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo22Kingaku10D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku10D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku10D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku10D.Location = New System.Drawing.Point(432, 461)
        Me.txtFhyo22Kingaku10D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku10D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku10D.Name = "txtFhyo22Kingaku10D"
        CType(Me.txtFhyo22Kingaku10D, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtFhyo22Kingaku10D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku10D.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtFhyo22Kingaku10D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku10D.TabIndex = 25
        Me.txtFhyo22Kingaku10D.TabStop = False
        CType(Me.txtFhyo22Kingaku10D, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtFhyo22Kingaku10D, GrapeCity.Win.Input.Number).Value = Nothing
        '  ============================================================
        '  txtFhyo22Kingaku9D
        '  ============================================================
        CType(Me.txtFhyo22Kingaku9D, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku9D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo22Kingaku9D, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtFhyo22Kingaku9D, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo22Kingaku9D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo22Kingaku9D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku9D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku9D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku9D.Location = New System.Drawing.Point(432, 420)
        Me.txtFhyo22Kingaku9D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku9D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku9D.Name = "txtFhyo22Kingaku9D"
        CType(Me.txtFhyo22Kingaku9D, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtFhyo22Kingaku9D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku9D.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtFhyo22Kingaku9D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku9D.TabIndex = 21
        Me.txtFhyo22Kingaku9D.TabStop = False
        CType(Me.txtFhyo22Kingaku9D, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtFhyo22Kingaku9D, GrapeCity.Win.Input.Number).Value = Nothing
        '  ============================================================
        '  txtFhyo22Kingaku8D
        '  ============================================================
        CType(Me.txtFhyo22Kingaku8D, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku8D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo22Kingaku8D, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtFhyo22Kingaku8D, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo22Kingaku8D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo22Kingaku8D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku8D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku8D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku8D.Location = New System.Drawing.Point(432, 379)
        Me.txtFhyo22Kingaku8D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku8D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku8D.Name = "txtFhyo22Kingaku8D"
        CType(Me.txtFhyo22Kingaku8D, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtFhyo22Kingaku8D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku8D.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtFhyo22Kingaku8D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku8D.TabIndex = 17
        Me.txtFhyo22Kingaku8D.TabStop = False
        CType(Me.txtFhyo22Kingaku8D, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtFhyo22Kingaku8D, GrapeCity.Win.Input.Number).Value = Nothing
        '  ============================================================
        '  txtFhyo22Kingaku7D
        '  ============================================================
        CType(Me.txtFhyo22Kingaku7D, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku7D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo22Kingaku7D, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtFhyo22Kingaku7D, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo22Kingaku7D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo22Kingaku7D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku7D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku7D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku7D.Location = New System.Drawing.Point(432, 297)
        Me.txtFhyo22Kingaku7D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku7D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku7D.Name = "txtFhyo22Kingaku7D"
        CType(Me.txtFhyo22Kingaku7D, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtFhyo22Kingaku7D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku7D.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtFhyo22Kingaku7D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku7D.TabIndex = 12
        Me.txtFhyo22Kingaku7D.TabStop = False
        CType(Me.txtFhyo22Kingaku7D, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtFhyo22Kingaku7D, GrapeCity.Win.Input.Number).Value = Nothing
        '  ============================================================
        '  txtFhyo22Kingaku6D
        '  ============================================================
        Me.txtFhyo22Kingaku6D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo22Kingaku6D, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtFhyo22Kingaku6D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtFhyo22Kingaku6D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku6D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku6D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku6D.Location = New System.Drawing.Point(432, 256)
        Me.txtFhyo22Kingaku6D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku6D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku6D.Name = "txtFhyo22Kingaku6D"
        Me.txtFhyo22Kingaku6D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku6D.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtFhyo22Kingaku6D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku6D.TabIndex = 11
        CType(Me.txtFhyo22Kingaku6D, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtFhyo22Kingaku6D, GrapeCity.Win.Input.Number).Value = Nothing
        '  ============================================================
        '  txtFhyo22Kingaku5D
        '  ============================================================
        CType(Me.txtFhyo22Kingaku5D, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku5D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo22Kingaku5D, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtFhyo22Kingaku5D, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo22Kingaku5D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo22Kingaku5D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku5D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku5D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku5D.Location = New System.Drawing.Point(432, 215)
        Me.txtFhyo22Kingaku5D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku5D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku5D.Name = "txtFhyo22Kingaku5D"
        CType(Me.txtFhyo22Kingaku5D, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtFhyo22Kingaku5D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku5D.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtFhyo22Kingaku5D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku5D.TabIndex = 10
        Me.txtFhyo22Kingaku5D.TabStop = False
        CType(Me.txtFhyo22Kingaku5D, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtFhyo22Kingaku5D, GrapeCity.Win.Input.Number).Value = Nothing
        '  ============================================================
        '  txtFhyo22Kingaku4D
        '  ============================================================
        CType(Me.txtFhyo22Kingaku4D, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku4D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo22Kingaku4D, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtFhyo22Kingaku4D, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo22Kingaku4D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo22Kingaku4D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku4D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku4D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku4D.Location = New System.Drawing.Point(432, 174)
        Me.txtFhyo22Kingaku4D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku4D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku4D.Name = "txtFhyo22Kingaku4D"
        CType(Me.txtFhyo22Kingaku4D, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtFhyo22Kingaku4D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku4D.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtFhyo22Kingaku4D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku4D.TabIndex = 9
        Me.txtFhyo22Kingaku4D.TabStop = False
        CType(Me.txtFhyo22Kingaku4D, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtFhyo22Kingaku4D, GrapeCity.Win.Input.Number).Value = Nothing
        '  ============================================================
        '  txtFhyo22Kingaku3D
        '  ============================================================
        Me.txtFhyo22Kingaku3D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo22Kingaku3D, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtFhyo22Kingaku3D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtFhyo22Kingaku3D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku3D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku3D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku3D.Location = New System.Drawing.Point(432, 133)
        Me.txtFhyo22Kingaku3D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku3D.Name = "txtFhyo22Kingaku3D"
        Me.txtFhyo22Kingaku3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku3D.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtFhyo22Kingaku3D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku3D.TabIndex = 8
        CType(Me.txtFhyo22Kingaku3D, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtFhyo22Kingaku3D, GrapeCity.Win.Input.Number).Value = Nothing
        '  ============================================================
        '  txtFhyo22Kingaku2D
        '  ============================================================
        Me.txtFhyo22Kingaku2D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo22Kingaku2D, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtFhyo22Kingaku2D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtFhyo22Kingaku2D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku2D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku2D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku2D.Location = New System.Drawing.Point(432, 92)
        Me.txtFhyo22Kingaku2D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku2D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku2D.Name = "txtFhyo22Kingaku2D"
        Me.txtFhyo22Kingaku2D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku2D.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtFhyo22Kingaku2D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku2D.TabIndex = 7
        CType(Me.txtFhyo22Kingaku2D, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtFhyo22Kingaku2D, GrapeCity.Win.Input.Number).Value = Nothing
        '  ============================================================
        '  txtFhyo22Kingaku22C
        '  ============================================================
        Me.txtFhyo22Kingaku22C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo22Kingaku22C, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtFhyo22Kingaku22C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtFhyo22Kingaku22C, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku22C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku22C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku22C.Location = New System.Drawing.Point(289, 953)
        Me.txtFhyo22Kingaku22C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku22C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku22C.Name = "txtFhyo22Kingaku22C"
        Me.txtFhyo22Kingaku22C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku22C.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtFhyo22Kingaku22C, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku22C.TabIndex = 72
        CType(Me.txtFhyo22Kingaku22C, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtFhyo22Kingaku22C, GrapeCity.Win.Input.Number).Value = Nothing
        '  ============================================================
        '  txtFhyo22Kingaku21C
        '  ============================================================
        CType(Me.txtFhyo22Kingaku21C, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo22Kingaku21C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo22Kingaku21C, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtFhyo22Kingaku21C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo22Kingaku21C, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku21C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku21C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku21C.Location = New System.Drawing.Point(289, 912)
        Me.txtFhyo22Kingaku21C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku21C.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku21C.Name = "txtFhyo22Kingaku21C"
        CType(Me.txtFhyo22Kingaku21C, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtFhyo22Kingaku21C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku21C.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtFhyo22Kingaku21C, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku21C.TabIndex = 68
        CType(Me.txtFhyo22Kingaku21C, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtFhyo22Kingaku21C, GrapeCity.Win.Input.Number).Value = Nothing
        '  ============================================================
        '  txtFhyo22Kingaku20C
        '  ============================================================
        CType(Me.txtFhyo22Kingaku20C, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo22Kingaku20C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo22Kingaku20C, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtFhyo22Kingaku20C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo22Kingaku20C, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku20C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

#End Region

End Class
