Partial Class frmShz10PerFuhyo52
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''InitializeComponent() の必要なメソッドです。
    '''コード エディタを使用してこのメソッドを変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo5_2Kingaku13B
        '
        Me.txtFhyo5_2Kingaku13B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku13B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku13B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13B.Location = New System.Drawing.Point(342, 57)
        Me.txtFhyo5_2Kingaku13B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku13B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku13B.Name = "txtFhyo5_2Kingaku13B"
        Me.txtFhyo5_2Kingaku13B.ReadOnly = True
        Me.txtFhyo5_2Kingaku13B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku13B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku13B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13B.TabIndex = 58
        Me.txtFhyo5_2Kingaku13B.TabStop = False
        Me.txtFhyo5_2Kingaku13B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku13B.Value = Nothing
        '
        'txtFhyo5_2Kingaku13C
        '
        Me.txtFhyo5_2Kingaku13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku13C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtFhyo5_2Kingaku13C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku13C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13C.Location = New System.Drawing.Point(503, 57)
        Me.txtFhyo5_2Kingaku13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku13C.Name = "txtFhyo5_2Kingaku13C"
        Me.txtFhyo5_2Kingaku13C.ReadOnly = True
        Me.txtFhyo5_2Kingaku13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku13C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13C.TabIndex = 59
        Me.txtFhyo5_2Kingaku13C.TabStop = False
        Me.txtFhyo5_2Kingaku13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku13C.Value = Nothing
        '
        '(2) (1)の事業区分別の課税売上高に係る消費税額の明細
        '
        Me.lblInput3Sub2SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub2SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2SubTitle.Location = New System.Drawing.Point(8, 934)
        Me.lblInput3Sub2SubTitle.Name = "lblInput3Sub2SubTitle"
        Me.lblInput3Sub2SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub2SubTitle.TabIndex = 6
        Me.lblInput3Sub2SubTitle.Text = "(2) (1)の事業区分別の課税売上高に係る消費税額の明細"
        '
        'pnlInput3Sub1
        '
        Me.pnlInput3Sub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku12X)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku12C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku12B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku12A)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku12No)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku12x2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku12x1)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine109)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnDUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnCUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnBUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnAUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku11C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku11B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku11A)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku10C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku10B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku10A)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku9C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku9B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku9A)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku11x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku11x2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku11No)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku10x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku10x2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku10No)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku11X)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine39)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku6C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku6B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku6A)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku10X)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine37)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku8C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku7B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku7C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku8B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku8A)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku7A)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku9x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku9x2)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku9X)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku8X)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku7X)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku6X)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku9No)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku8No)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku8x2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku8x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku7No)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku7x1)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine14)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine15)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku6)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku6No)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine17)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine27)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnX2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnX1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnC2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnC1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnB2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnB1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnA2)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine28)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine29)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnA1)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine30)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1Komoku)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine31)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine32)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine33)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine34)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine35)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine36)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku7x2)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine38)
        Me.pnlInput3Sub1.Location = New System.Drawing.Point(0, 583)
        Me.pnlInput3Sub1.Name = "pnlInput3Sub1"
        Me.pnlInput3Sub1.Size = New System.Drawing.Size(823, 331)
        Me.pnlInput3Sub1.TabIndex = 4
        '
        'txtFhyo5_2Kingaku12X
        '
        Me.txtFhyo5_2Kingaku12X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku12X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku12X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtFhyo5_2Kingaku12X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku12X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku12X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku12X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku12X.Location = New System.Drawing.Point(664, 295)
        Me.txtFhyo5_2Kingaku12X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku12X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku12X.Name = "txtFhyo5_2Kingaku12X"
        Me.txtFhyo5_2Kingaku12X.ReadOnly = True
        Me.txtFhyo5_2Kingaku12X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku12X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku12X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12X.TabIndex = 56
        Me.txtFhyo5_2Kingaku12X.TabStop = False
        Me.txtFhyo5_2Kingaku12X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku12X.Value = Nothing
        '
        'txtFhyo5_2Kingaku12C
        '
        Me.txtFhyo5_2Kingaku12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku12C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtFhyo5_2Kingaku12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku12C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku12C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku12C.Location = New System.Drawing.Point(503, 295)
        Me.txtFhyo5_2Kingaku12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku12C.Name = "txtFhyo5_2Kingaku12C"
        Me.txtFhyo5_2Kingaku12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku12C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12C.TabIndex = 55
        Me.txtFhyo5_2Kingaku12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku12C.Value = Nothing
        '
        'txtFhyo5_2Kingaku12B
        '
        Me.txtFhyo5_2Kingaku12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku12B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtFhyo5_2Kingaku12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku12B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku12B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku12B.Location = New System.Drawing.Point(342, 295)
        Me.txtFhyo5_2Kingaku12B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku12B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku12B.Name = "txtFhyo5_2Kingaku12B"
        Me.txtFhyo5_2Kingaku12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku12B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku12B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12B.TabIndex = 54
        Me.txtFhyo5_2Kingaku12B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku12B.Value = Nothing
        '
        'txtFhyo5_2Kingaku12A
        '
        Me.txtFhyo5_2Kingaku12A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku12A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtFhyo5_2Kingaku12A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku12A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku12A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku12A.Location = New System.Drawing.Point(181, 295)
        Me.txtFhyo5_2Kingaku12A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku12A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku12A.Name = "txtFhyo5_2Kingaku12A"
        Me.txtFhyo5_2Kingaku12A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku12A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku12A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12A.TabIndex = 53
        Me.txtFhyo5_2Kingaku12A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku12A.Value = Nothing
        '
        'lblFhyo5_2Kingaku12No
        '
        Appearance170.TextHAlignAsString = "Center"
        Appearance170.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku12No.Appearance = Appearance170
        Me.lblFhyo5_2Kingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku12No.Location = New System.Drawing.Point(158, 289)
        Me.lblFhyo5_2Kingaku12No.Name = "lblFhyo5_2Kingaku12No"
        Me.lblFhyo5_2Kingaku12No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_2Kingaku12No.TabIndex = 1788
        Me.lblFhyo5_2Kingaku12No.Text = "⑫"
        '
        'lblFhyo5_2Kingaku12x2
        '
        Appearance171.TextHAlignAsString = "Center"
        Appearance171.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku12x2.Appearance = Appearance171
        Me.lblFhyo5_2Kingaku12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku12x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku12x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku12x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku12x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku12x2.Location = New System.Drawing.Point(25, 307)
        Me.lblFhyo5_2Kingaku12x2.Name = "lblFhyo5_2Kingaku12x2"
        Me.lblFhyo5_2Kingaku12x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku12x2.TabIndex = 1787
        Me.lblFhyo5_2Kingaku12x2.Text = "（不動産業）"
        '
        'lblFhyo5_2Kingaku12x1
        '
        Appearance172.TextHAlignAsString = "Center"
        Appearance172.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku12x1.Appearance = Appearance172
        Me.lblFhyo5_2Kingaku12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku12x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku12x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku12x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku12x1.Location = New System.Drawing.Point(25, 289)
        Me.lblFhyo5_2Kingaku12x1.Name = "lblFhyo5_2Kingaku12x1"
        Me.lblFhyo5_2Kingaku12x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku12x1.TabIndex = 1786
        Me.lblFhyo5_2Kingaku12x1.Text = "第六種事業"
        '
        'JalnorexLine109
        '
        Me.JalnorexLine109.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine109.Location = New System.Drawing.Point(24, 288)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine109.TabIndex = 1785
        Me.JalnorexLine109.TabStop = False
        '
        'lblInput3Sub1KbnDUnit1
        '
        Me.lblInput3Sub1KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnDUnit1.Location = New System.Drawing.Point(807, 45)
        Me.lblInput3Sub1KbnDUnit1.Name = "lblInput3Sub1KbnDUnit1"
        Me.lblInput3Sub1KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnDUnit1.TabIndex = 1784
        Me.lblInput3Sub1KbnDUnit1.Text = "円"
        '
        'lblInput3Sub1KbnCUnit1
        '
        Me.lblInput3Sub1KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnCUnit1.Location = New System.Drawing.Point(647, 45)
        Me.lblInput3Sub1KbnCUnit1.Name = "lblInput3Sub1KbnCUnit1"
        Me.lblInput3Sub1KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnCUnit1.TabIndex = 1783
        Me.lblInput3Sub1KbnCUnit1.Text = "円"
        '
        'lblInput3Sub1KbnBUnit1
        '
        Me.lblInput3Sub1KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnBUnit1.Location = New System.Drawing.Point(485, 45)
        Me.lblInput3Sub1KbnBUnit1.Name = "lblInput3Sub1KbnBUnit1"
        Me.lblInput3Sub1KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnBUnit1.TabIndex = 1782
        Me.lblInput3Sub1KbnBUnit1.Text = "円"
        '
        'lblInput3Sub1KbnAUnit1
        '
        Me.lblInput3Sub1KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnAUnit1.Location = New System.Drawing.Point(324, 45)
        Me.lblInput3Sub1KbnAUnit1.Name = "lblInput3Sub1KbnAUnit1"
        Me.lblInput3Sub1KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnAUnit1.TabIndex = 1781
        Me.lblInput3Sub1KbnAUnit1.Text = "円"
        '
        'txtFhyo5_2Kingaku11C
        '
        Me.txtFhyo5_2Kingaku11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtFhyo5_2Kingaku11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku11C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11C.Location = New System.Drawing.Point(503, 255)
        Me.txtFhyo5_2Kingaku11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku11C.Name = "txtFhyo5_2Kingaku11C"
        Me.txtFhyo5_2Kingaku11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku11C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11C.TabIndex = 51
        Me.txtFhyo5_2Kingaku11C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku11C.Value = Nothing
        '
        'txtFhyo5_2Kingaku11B
        '
        Me.txtFhyo5_2Kingaku11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtFhyo5_2Kingaku11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku11B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11B.Location = New System.Drawing.Point(342, 255)
        Me.txtFhyo5_2Kingaku11B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku11B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku11B.Name = "txtFhyo5_2Kingaku11B"
        Me.txtFhyo5_2Kingaku11B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku11B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku11B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11B.TabIndex = 50
        Me.txtFhyo5_2Kingaku11B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku11B.Value = Nothing
        '
        'txtFhyo5_2Kingaku11A
        '
        Me.txtFhyo5_2Kingaku11A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtFhyo5_2Kingaku11A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku11A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11A.Location = New System.Drawing.Point(181, 255)
        Me.txtFhyo5_2Kingaku11A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku11A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku11A.Name = "txtFhyo5_2Kingaku11A"
        Me.txtFhyo5_2Kingaku11A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku11A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku11A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11A.TabIndex = 49
        Me.txtFhyo5_2Kingaku11A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku11A.Value = Nothing
        '
        'txtFhyo5_2Kingaku10C
        '
        Me.txtFhyo5_2Kingaku10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku10C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtFhyo5_2Kingaku10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku10C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    End Sub

End Class
