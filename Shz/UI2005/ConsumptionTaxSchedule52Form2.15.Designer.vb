Partial Public Class frmShz8PerFuhyo52
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        JalnorexLine36.Location = New System.Drawing.Point(0, 0)
        JalnorexLine36.Name = "JalnorexLine36"
        JalnorexLine36.Size = New System.Drawing.Size(2, 290)
        JalnorexLine36.TabIndex = 0
        JalnorexLine36.TabStop = False
        appearance93.TextHAlignAsString = "Center"
        appearance93.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku7x2.Appearance = appearance93
        Me.lblFhyo5_2Kingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku7x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku7x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku7x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku7x2.Location = New System.Drawing.Point(25, 104)
        Me.lblFhyo5_2Kingaku7x2.Name = "lblFhyo5_2Kingaku7x2"
        Me.lblFhyo5_2Kingaku7x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku7x2.TabIndex = 21
        Me.lblFhyo5_2Kingaku7x2.Text = "（卸売業）"
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine38.Location = New System.Drawing.Point(24, 84)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 204)
        Me.JalnorexLine38.TabIndex = 65
        Me.JalnorexLine38.TabStop = False
        Me.lblInput3Sub1KbnD4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnD4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblInput3Sub1KbnD4.Location = New System.Drawing.Point(767, 64)
        Me.lblInput3Sub1KbnD4.Name = "lblInput3Sub1KbnD4"
        Me.lblInput3Sub1KbnD4.Size = New System.Drawing.Size(36, 20)
        Me.lblInput3Sub1KbnD4.TabIndex = 19
        Me.lblInput3Sub1KbnD4.Text = "割合"
        Me.lblInput3Sub1SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub1SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1SubTitle.Location = New System.Drawing.Point(8, 504)
        Me.lblInput3Sub1SubTitle.Name = "lblInput3Sub1SubTitle"
        Me.lblInput3Sub1SubTitle.Size = New System.Drawing.Size(360, 16)
        Me.lblInput3Sub1SubTitle.TabIndex = 5
        Me.lblInput3Sub1SubTitle.Text = "(1) 事業区分別の課税売上高（税抜き）の明細"
        Me.lblInput3Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Title.Location = New System.Drawing.Point(2, 486)
        Me.lblInput3Title.Name = "lblInput3Title"
        Me.lblInput3Title.Size = New System.Drawing.Size(470, 16)
        Me.lblInput3Title.TabIndex = 4
        Me.lblInput3Title.Text = "Ⅲ ２種類以上の事業を営む事業者の場合の控除対象仕入税額"
        Me.pnlInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnAUnit1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnBUnit1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnCUnit1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnDUnit1)
        Me.pnlInput2.Controls.Add(Me.txtFhyo5_2Shiireritsu)
        Me.pnlInput2.Controls.Add(Me.lblFhyo5_2Kingaku5x1)
        Me.pnlInput2.Controls.Add(Me.txtFhyo5_2Kingaku5C)
        Me.pnlInput2.Controls.Add(Me.txtFhyo5_2Kingaku5B)
        Me.pnlInput2.Controls.Add(Me.txtFhyo5_2Kingaku5A)
        Me.pnlInput2.Controls.Add(Me.txtFhyo5_2Kingaku5D)
        Me.pnlInput2.Controls.Add(Me.lblKomokuBango5)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine16)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnD2)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnD1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnC2)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnC1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnB2)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnB1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnA2)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine18)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine19)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnA1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine20)
        Me.pnlInput2.Controls.Add(Me.lblInput2Komoku)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine21)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine22)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine23)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine24)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine25)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine26)
        Me.pnlInput2.Location = New System.Drawing.Point(0, 380)
        Me.pnlInput2.Name = "pnlInput2"
        Me.pnlInput2.Size = New System.Drawing.Size(823, 84)
        Me.pnlInput2.TabIndex = 3
        Me.lblInput2KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnAUnit1.Location = New System.Drawing.Point(324, 45)
        Me.lblInput2KbnAUnit1.Name = "lblInput2KbnAUnit1"
        Me.lblInput2KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput2KbnAUnit1.TabIndex = 1780
        Me.lblInput2KbnAUnit1.Text = "円"
        Me.lblInput2KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnBUnit1.Location = New System.Drawing.Point(485, 45)
        Me.lblInput2KbnBUnit1.Name = "lblInput2KbnBUnit1"
        Me.lblInput2KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput2KbnBUnit1.TabIndex = 1779
        Me.lblInput2KbnBUnit1.Text = "円"
        Me.lblInput2KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnCUnit1.Location = New System.Drawing.Point(647, 45)
        Me.lblInput2KbnCUnit1.Name = "lblInput2KbnCUnit1"
        Me.lblInput2KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput2KbnCUnit1.TabIndex = 1778
        Me.lblInput2KbnCUnit1.Text = "円"
        Me.lblInput2KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnDUnit1.Location = New System.Drawing.Point(807, 45)
        Me.lblInput2KbnDUnit1.Name = "lblInput2KbnDUnit1"
        Me.lblInput2KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput2KbnDUnit1.TabIndex = 1777
        Me.lblInput2KbnDUnit1.Text = "円"
        Me.txtFhyo5_2Shiireritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Shiireritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Shiireritsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Shiireritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Shiireritsu.Location = New System.Drawing.Point(115, 54)
        Me.txtFhyo5_2Shiireritsu.MaxLength = 4
        Me.txtFhyo5_2Shiireritsu.Name = "txtFhyo5_2Shiireritsu"
        Me.txtFhyo5_2Shiireritsu.ReadOnly = True
        Me.txtFhyo5_2Shiireritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Shiireritsu.Size = New System.Drawing.Size(36, 20)
        Me.txtFhyo5_2Shiireritsu.TabIndex = 20
        Me.txtFhyo5_2Shiireritsu.TabStop = False
        Me.txtFhyo5_2Shiireritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.lblFhyo5_2Kingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku5x1.Location = New System.Drawing.Point(2, 58)
        Me.lblFhyo5_2Kingaku5x1.Name = "lblFhyo5_2Kingaku5x1"
        Me.lblFhyo5_2Kingaku5x1.Size = New System.Drawing.Size(110, 16)
        Me.lblFhyo5_2Kingaku5x1.TabIndex = 10
        Me.lblFhyo5_2Kingaku5x1.Text = "④Ｘみなし仕入率"
        Me.txtFhyo5_2Kingaku5C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku5C.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo5_2Kingaku5C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5C.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku5C.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo5_2Kingaku5C.Location = New System.Drawing.Point(503, 56)
        Me.txtFhyo5_2Kingaku5C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku5C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku5C.Name = "txtFhyo5_2Kingaku5C"
        Me.txtFhyo5_2Kingaku5C.ReadOnly = True
        Me.txtFhyo5_2Kingaku5C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku5C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku5C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5C.TabIndex = 23
        Me.txtFhyo5_2Kingaku5C.TabStop = False
        Me.txtFhyo5_2Kingaku5C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku5C.Value = Nothing
        Me.txtFhyo5_2Kingaku5B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku5B.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo5_2Kingaku5B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5B.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku5B.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo5_2Kingaku5B.Location = New System.Drawing.Point(342, 56)
        Me.txtFhyo5_2Kingaku5B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku5B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku5B.Name = "txtFhyo5_2Kingaku5B"
        Me.txtFhyo5_2Kingaku5B.ReadOnly = True
        Me.txtFhyo5_2Kingaku5B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku5B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku5B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5B.TabIndex = 22
        Me.txtFhyo5_2Kingaku5B.TabStop = False
        Me.txtFhyo5_2Kingaku5B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku5B.Value = Nothing
        Me.txtFhyo5_2Kingaku5A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku5A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo5_2Kingaku5A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5A.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku5A.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo5_2Kingaku5A.Location = New System.Drawing.Point(181, 56)
        Me.txtFhyo5_2Kingaku5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku5A.Name = "txtFhyo5_2Kingaku5A"
        Me.txtFhyo5_2Kingaku5A.ReadOnly = True
        Me.txtFhyo5_2Kingaku5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku5A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5A.TabIndex = 21
        Me.txtFhyo5_2Kingaku5A.TabStop = False
        Me.txtFhyo5_2Kingaku5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku5A.Value = Nothing
        Me.txtFhyo5_2Kingaku5D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku5D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo5_2Kingaku5D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5D.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku5D.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo5_2Kingaku5D.Location = New System.Drawing.Point(664, 56)
        Me.txtFhyo5_2Kingaku5D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku5D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku5D.Name = "txtFhyo5_2Kingaku5D"
        Me.txtFhyo5_2Kingaku5D.ReadOnly = True
        Me.txtFhyo5_2Kingaku5D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku5D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku5D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5D.TabIndex = 24
        Me.txtFhyo5_2Kingaku5D.TabStop = False
        Me.txtFhyo5_2Kingaku5D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku5D.Value = Nothing
        appearance94.TextHAlignAsString = "Center"
        appearance94.TextVAlignAsString = "Middle"
        Me.lblKomokuBango5.Appearance = appearance94
        Me.lblKomokuBango5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango5.Location = New System.Drawing.Point(158, 43)
        Me.lblKomokuBango5.Name = "lblKomokuBango5"
        Me.lblKomokuBango5.Size = New System.Drawing.Size(20, 39)
        Me.lblKomokuBango5.TabIndex = 12
        Me.lblKomokuBango5.Text = "⑤"
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine16.Location = New System.Drawing.Point(157, 42)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine16.TabIndex = 65
        Me.JalnorexLine16.TabStop = False
        appearance95.TextHAlignAsString = "Center"
        appearance95.TextVAlignAsString = "Middle"
        Me.lblInput2KbnD2.Appearance = appearance95
        Me.lblInput2KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnD2.Location = New System.Drawing.Point(662, 22)
        Me.lblInput2KbnD2.Name = "lblInput2KbnD2"
        Me.lblInput2KbnD2.Size = New System.Drawing.Size(159, 20)
        Me.lblInput2KbnD2.TabIndex = 8
        Me.lblInput2KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        appearance96.TextHAlignAsString = "Center"
        appearance96.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnD1.Appearance = appearance96
        Me.lblInput2KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnD1.Location = New System.Drawing.Point(662, 2)
        Me.lblInput2KbnD1.Name = "lblInput2KbnD1"
        Me.lblInput2KbnD1.Size = New System.Drawing.Size(159, 20)
        Me.lblInput2KbnD1.TabIndex = 7
        Me.lblInput2KbnD1.Text = "合計 Ｄ"
        appearance97.TextHAlignAsString = "Center"
        appearance97.TextVAlignAsString = "Middle"
        Me.lblInput2KbnC2.Appearance = appearance97
        Me.lblInput2KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnC2.Location = New System.Drawing.Point(501, 22)
        Me.lblInput2KbnC2.Name = "lblInput2KbnC2"
        Me.lblInput2KbnC2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnC2.TabIndex = 6
        Me.lblInput2KbnC2.Text = "Ｃ"
        appearance98.TextHAlignAsString = "Center"
        appearance98.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnC1.Appearance = appearance98
        Me.lblInput2KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnC1.Location = New System.Drawing.Point(501, 2)
        Me.lblInput2KbnC1.Name = "lblInput2KbnC1"
        Me.lblInput2KbnC1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnC1.TabIndex = 5
        Me.lblInput2KbnC1.Text = "税率6.3％適用分"
        appearance99.TextHAlignAsString = "Center"
        appearance99.TextVAlignAsString = "Middle"
        Me.lblInput2KbnB2.Appearance = appearance99
        Me.lblInput2KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnB2.Location = New System.Drawing.Point(340, 22)
        Me.lblInput2KbnB2.Name = "lblInput2KbnB2"
        Me.lblInput2KbnB2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnB2.TabIndex = 4
        Me.lblInput2KbnB2.Text = "Ｂ"
        appearance100.TextHAlignAsString = "Center"
        appearance100.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnB1.Appearance = appearance100
        Me.lblInput2KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnB1.Location = New System.Drawing.Point(340, 2)
        Me.lblInput2KbnB1.Name = "lblInput2KbnB1"
        Me.lblInput2KbnB1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnB1.TabIndex = 3
        Me.lblInput2KbnB1.Text = "税率４％適用分"
        appearance101.TextHAlignAsString = "Center"
        appearance101.TextVAlignAsString = "Middle"
        Me.lblInput2KbnA2.Appearance = appearance101
        Me.lblInput2KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnA2.Location = New System.Drawing.Point(179, 22)
        Me.lblInput2KbnA2.Name = "lblInput2KbnA2"
        Me.lblInput2KbnA2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnA2.TabIndex = 2
        Me.lblInput2KbnA2.Text = "Ａ"
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine18.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine18.TabIndex = 55
        Me.JalnorexLine18.TabStop = False
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine19.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine19.TabIndex = 54
        Me.JalnorexLine19.TabStop = False
        appearance102.TextHAlignAsString = "Center"
        appearance102.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnA1.Appearance = appearance102
        Me.lblInput2KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnA1.Location = New System.Drawing.Point(179, 2)
        Me.lblInput2KbnA1.Name = "lblInput2KbnA1"
        Me.lblInput2KbnA1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnA1.TabIndex = 1
        Me.lblInput2KbnA1.Text = "税率３％適用分"
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine20.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine20.TabIndex = 53
        Me.JalnorexLine20.TabStop = False
        appearance103.TextHAlignAsString = "Center"
        appearance103.TextVAlignAsString = "Middle"
        Me.lblInput2Komoku.Appearance = appearance103
        Me.lblInput2Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Komoku.JustifyFull = True
        Me.lblInput2Komoku.JustifyPaddingLeft = 20
        Me.lblInput2Komoku.JustifyPaddingRight = 20
        Me.lblInput2Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblInput2Komoku.Name = "lblInput2Komoku"
        Me.lblInput2Komoku.Size = New System.Drawing.Size(176, 40)
        Me.lblInput2Komoku.TabIndex = 0
        Me.lblInput2Komoku.Text = "項目"
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine21.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine21.TabIndex = 51
        Me.JalnorexLine21.TabStop = False
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalSolid
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine22.TabIndex = 9
        Me.JalnorexLine22.TabStop = False
        Me.JalnorexLine23.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine23.LineWidth = 2
        Me.JalnorexLine23.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(2, 80)
        Me.JalnorexLine23.TabIndex = 3
        Me.JalnorexLine23.TabStop = False
        Me.JalnorexLine24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalSolid
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(2, 82)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine24.TabIndex = 17
        Me.JalnorexLine24.TabStop = False
        Me.JalnorexLine25.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalSolid
        Me.JalnorexLine25.LineWidth = 2
        Me.JalnorexLine25.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine25.TabIndex = 1
        Me.JalnorexLine25.TabStop = False
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine26.LineWidth = 2
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(2, 84)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        Me.lblInput2Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput2Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Title.Location = New System.Drawing.Point(2, 358)
        Me.lblInput2Title.Name = "lblInput2Title"
        Me.lblInput2Title.Size = New System.Drawing.Size(696, 16)
        Me.lblInput2Title.TabIndex = 3
        Me.lblInput2Title.Text = "Ⅱ １種類の事業の専業者の場合の控除対象仕入税額"
        Me.pnlInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput1.Controls.Add(Me.txtFhyo4Kingaku1C)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4Kingaku1B)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku1C)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku1B)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku1A)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4Kingaku1D)
    End Sub

End Class
