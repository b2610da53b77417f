Partial Public Class frmShz10PerFuhyo51
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Me.txtFhyo5_1Kingaku13D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku13D.Name = "txtFhyo5_1Kingaku13D"
        Me.txtFhyo5_1Kingaku13D.ReadOnly = True
        Me.txtFhyo5_1Kingaku13D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku13D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku13D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku13D.TabIndex = 64
        Me.txtFhyo5_1Kingaku13D.TabStop = False
        Me.txtFhyo5_1Kingaku13D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku13D.Value = Nothing
        '
        'txtFhyo5_1Kingaku13E
        '
        Me.txtFhyo5_1Kingaku13E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku13E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku13E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku13E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku13E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku13E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku13E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku13E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku13E.Location = New System.Drawing.Point(503, 57)
        Me.txtFhyo5_1Kingaku13E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku13E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku13E.Name = "txtFhyo5_1Kingaku13E"
        Me.txtFhyo5_1Kingaku13E.ReadOnly = True
        Me.txtFhyo5_1Kingaku13E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku13E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku13E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku13E.TabIndex = 65
        Me.txtFhyo5_1Kingaku13E.TabStop = False
        Me.txtFhyo5_1Kingaku13E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku13E.Value = Nothing
        '
        'lblInput3Sub2SubTitle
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
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku12X)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku11X)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku10X)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku9X)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku8X)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku7X)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku6X)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku12FWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku12F)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku12E)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku12D)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku12No)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku12x2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku12x1)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine109)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnFUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnEUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnDUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnXUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblTani)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku11E)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku11D)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku10E)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku10D)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku9E)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku9D)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku11FWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku10FWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku9FWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku8FWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnF3)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku7FWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine40)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku11x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku11x2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku11No)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku10x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku10x2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku10No)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku11F)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine39)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku6E)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku6D)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku10F)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine37)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku8E)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku7D)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku7E)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku8D)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku9x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku9x2)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku9F)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku8F)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku7F)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_1Kingaku6F)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku9No)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku8No)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku8x2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku8x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku7No)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku7x1)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine14)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine15)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku6)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku6No)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine17)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine27)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnF2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnF1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnE2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnE1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnD2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnD1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnX2)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine28)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine29)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnX1)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine30)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1Komoku)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine31)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine32)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine33)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine34)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine35)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine36)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_1Kingaku7x2)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine38)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnF4)
        Me.pnlInput3Sub1.Location = New System.Drawing.Point(0, 583)
        Me.pnlInput3Sub1.Name = "pnlInput3Sub1"
        Me.pnlInput3Sub1.Size = New System.Drawing.Size(823, 331)
        Me.pnlInput3Sub1.TabIndex = 4
        '
        'txtFhyo5_1Kingaku12X
        '
        Me.txtFhyo5_1Kingaku12X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku12X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku12X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku12X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku12X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku12X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku12X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku12X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku12X.Location = New System.Drawing.Point(181, 295)
        Me.txtFhyo5_1Kingaku12X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku12X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku12X.Name = "txtFhyo5_1Kingaku12X"
        Me.txtFhyo5_1Kingaku12X.ReadOnly = True
        Me.txtFhyo5_1Kingaku12X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku12X.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku12X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku12X.TabIndex = 58
        Me.txtFhyo5_1Kingaku12X.TabStop = False
        Me.txtFhyo5_1Kingaku12X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku12X.Value = Nothing
        '
        'txtFhyo5_1Kingaku11X
        '
        Me.txtFhyo5_1Kingaku11X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku11X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku11X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku11X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku11X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku11X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku11X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku11X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku11X.Location = New System.Drawing.Point(181, 255)
        Me.txtFhyo5_1Kingaku11X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku11X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku11X.Name = "txtFhyo5_1Kingaku11X"
        Me.txtFhyo5_1Kingaku11X.ReadOnly = True
        Me.txtFhyo5_1Kingaku11X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku11X.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku11X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku11X.TabIndex = 53
        Me.txtFhyo5_1Kingaku11X.TabStop = False
        Me.txtFhyo5_1Kingaku11X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku11X.Value = Nothing
        '
        'txtFhyo5_1Kingaku10X
        '
        Me.txtFhyo5_1Kingaku10X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku10X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku10X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku10X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku10X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku10X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku10X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku10X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku10X.Location = New System.Drawing.Point(181, 214)
        Me.txtFhyo5_1Kingaku10X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku10X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku10X.Name = "txtFhyo5_1Kingaku10X"
        Me.txtFhyo5_1Kingaku10X.ReadOnly = True
        Me.txtFhyo5_1Kingaku10X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku10X.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku10X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku10X.TabIndex = 48
        Me.txtFhyo5_1Kingaku10X.TabStop = False
        Me.txtFhyo5_1Kingaku10X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku10X.Value = Nothing
        '
        'txtFhyo5_1Kingaku9X
        '
        Me.txtFhyo5_1Kingaku9X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku9X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku9X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku9X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku9X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku9X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku9X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku9X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku9X.Location = New System.Drawing.Point(181, 173)
        Me.txtFhyo5_1Kingaku9X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku9X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku9X.Name = "txtFhyo5_1Kingaku9X"
        Me.txtFhyo5_1Kingaku9X.ReadOnly = True
        Me.txtFhyo5_1Kingaku9X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku9X.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku9X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku9X.TabIndex = 43
        Me.txtFhyo5_1Kingaku9X.TabStop = False
        Me.txtFhyo5_1Kingaku9X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku9X.Value = Nothing
        '
        'txtFhyo5_1Kingaku8X
        '
        Me.txtFhyo5_1Kingaku8X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku8X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku8X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku8X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku8X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku8X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku8X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku8X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku8X.Location = New System.Drawing.Point(181, 132)
        Me.txtFhyo5_1Kingaku8X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku8X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku8X.Name = "txtFhyo5_1Kingaku8X"
        Me.txtFhyo5_1Kingaku8X.ReadOnly = True
        Me.txtFhyo5_1Kingaku8X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku8X.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku8X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku8X.TabIndex = 38
        Me.txtFhyo5_1Kingaku8X.TabStop = False
        Me.txtFhyo5_1Kingaku8X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku8X.Value = Nothing
        '
        'txtFhyo5_1Kingaku7X
        '
        Me.txtFhyo5_1Kingaku7X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku7X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku7X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku7X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku7X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku7X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku7X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku7X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku7X.Location = New System.Drawing.Point(181, 91)
        Me.txtFhyo5_1Kingaku7X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku7X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku7X.Name = "txtFhyo5_1Kingaku7X"
        Me.txtFhyo5_1Kingaku7X.ReadOnly = True
        Me.txtFhyo5_1Kingaku7X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku7X.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku7X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku7X.TabIndex = 33
        Me.txtFhyo5_1Kingaku7X.TabStop = False
        Me.txtFhyo5_1Kingaku7X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku7X.Value = Nothing
        '
        'txtFhyo5_1Kingaku6X
        '
        Me.txtFhyo5_1Kingaku6X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku6X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku6X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku6X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku6X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku6X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku6X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku6X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku6X.Location = New System.Drawing.Point(181, 57)
        Me.txtFhyo5_1Kingaku6X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku6X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku6X.Name = "txtFhyo5_1Kingaku6X"
        Me.txtFhyo5_1Kingaku6X.ReadOnly = True
        Me.txtFhyo5_1Kingaku6X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku6X.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku6X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku6X.TabIndex = 29
        Me.txtFhyo5_1Kingaku6X.TabStop = False
        Me.txtFhyo5_1Kingaku6X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku6X.Value = Nothing
        '
        'txtFhyo5_1Kingaku12FWariai
        '
        Me.txtFhyo5_1Kingaku12FWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku12FWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku12FWariai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku12FWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_1Kingaku12FWariai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku12FWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku12FWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_1Kingaku12FWariai.Location = New System.Drawing.Point(769, 295)
        Me.txtFhyo5_1Kingaku12FWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_1Kingaku12FWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku12FWariai.Name = "txtFhyo5_1Kingaku12FWariai"
        Me.txtFhyo5_1Kingaku12FWariai.ReadOnly = True
        Me.txtFhyo5_1Kingaku12FWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku12FWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_1Kingaku12FWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku12FWariai.TabIndex = 62
        Me.txtFhyo5_1Kingaku12FWariai.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku12FWariai.Value = Nothing
        '
        'txtFhyo5_1Kingaku12F
        '
        Me.txtFhyo5_1Kingaku12F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku12F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku12F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku12F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku12F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku12F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku12F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku12F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku12F.Location = New System.Drawing.Point(622, 295)
        Me.txtFhyo5_1Kingaku12F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku12F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku12F.Name = "txtFhyo5_1Kingaku12F"
        Me.txtFhyo5_1Kingaku12F.ReadOnly = True
        Me.txtFhyo5_1Kingaku12F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku12F.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_1Kingaku12F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku12F.TabIndex = 61
        Me.txtFhyo5_1Kingaku12F.TabStop = False
    End Sub

End Class
