Partial Class frmShz10PerShinkokushoKani
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblIppanKingaku9No
        '
        Me.lblIppanKingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku9No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku9No.Location = New System.Drawing.Point(184, 252)
        Me.lblIppanKingaku9No.Name = "lblIppanKingaku9No"
        Me.lblIppanKingaku9No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku9No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku9No.TabIndex = 1222
        Me.lblIppanKingaku9No.Text = "⑨"
        '
        'lblKaniKingaku9x1
        '
        appearance1.BorderColor = System.Drawing.Color.Black
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku9x1.Appearance = appearance1
        Me.lblKaniKingaku9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku9x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku9x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku9x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku9x1.Location = New System.Drawing.Point(5, 252)
        Me.lblKaniKingaku9x1.Name = "lblKaniKingaku9x1"
        Me.lblKaniKingaku9x1.Size = New System.Drawing.Size(180, 31)
        Me.lblKaniKingaku9x1.TabIndex = 1221
        Me.lblKaniKingaku9x1.Text = "差　　 引　　 税 　　額　　(②＋③－⑦)"
        '
        'txtKaniKingaku4
        '
        Me.txtKaniKingaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku4.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKaniKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku4.Location = New System.Drawing.Point(216, 116)
        Me.txtKaniKingaku4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku4.Name = "txtKaniKingaku4"
        Me.txtKaniKingaku4.ReadOnly = True
        Me.txtKaniKingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku4.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku4.TabIndex = 3
        Me.txtKaniKingaku4.Value = Nothing
        '
        'txtKaniKingaku3
        '
        Me.txtKaniKingaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKaniKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku3.Location = New System.Drawing.Point(216, 92)
        Me.txtKaniKingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku3.Name = "txtKaniKingaku3"
        Me.txtKaniKingaku3.ReadOnly = True
        Me.txtKaniKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku3.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku3.TabIndex = 2
        Me.txtKaniKingaku3.Value = Nothing
        '
        'txtKaniKingaku2
        '
        Me.txtKaniKingaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKaniKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku2.Location = New System.Drawing.Point(216, 68)
        Me.txtKaniKingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku2.Name = "txtKaniKingaku2"
        Me.txtKaniKingaku2.ReadOnly = True
        Me.txtKaniKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku2.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku2.TabIndex = 1
        Me.txtKaniKingaku2.Value = Nothing
        '
        'lblBango7
        '
        appearance2.BorderColor = System.Drawing.Color.Black
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblBango7.Appearance = appearance2
        Me.lblBango7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango7.Location = New System.Drawing.Point(384, 222)
        Me.lblBango7.Name = "lblBango7"
        Me.lblBango7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango7.Size = New System.Drawing.Size(25, 31)
        Me.lblBango7.TabIndex = 1216
        Me.lblBango7.Text = "13"
        '
        'txtKaniKingaku8
        '
        Me.txtKaniKingaku8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku8.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKaniKingaku8.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku8.Location = New System.Drawing.Point(216, 227)
        Me.txtKaniKingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku8.Name = "txtKaniKingaku8"
        Me.txtKaniKingaku8.ReadOnly = True
        Me.txtKaniKingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku8.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku8.TabIndex = 7
        Me.txtKaniKingaku8.TabStop = False
        Me.txtKaniKingaku8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaniKingaku8.Value = Nothing
        '
        'lblIppanKingaku8No
        '
        appearance3.BorderColor = System.Drawing.Color.Black
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku8No.Appearance = appearance3
        Me.lblIppanKingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku8No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku8No.Location = New System.Drawing.Point(184, 222)
        Me.lblIppanKingaku8No.Name = "lblIppanKingaku8No"
        Me.lblIppanKingaku8No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku8No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku8No.TabIndex = 1213
        Me.lblIppanKingaku8No.Text = "⑧"
        '
        'lblKaniKingaku8x1
        '
        appearance4.BorderColor = System.Drawing.Color.Black
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku8x1.Appearance = appearance4
        Me.lblKaniKingaku8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku8x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku8x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku8x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku8x1.Location = New System.Drawing.Point(5, 222)
        Me.lblKaniKingaku8x1.Name = "lblKaniKingaku8x1"
        Me.lblKaniKingaku8x1.Size = New System.Drawing.Size(180, 31)
        Me.lblKaniKingaku8x1.TabIndex = 1212
        Me.lblKaniKingaku8x1.Text = "控 除 不 足 還 付 税 額　　(⑦－②－③)"
        '
        'txtKaniKingaku7
        '
        Me.txtKaniKingaku7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku7.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKaniKingaku7.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku7.Location = New System.Drawing.Point(216, 197)
        Me.txtKaniKingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku7.Name = "txtKaniKingaku7"
        Me.txtKaniKingaku7.ReadOnly = True
        Me.txtKaniKingaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku7.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku7.TabIndex = 6
        Me.txtKaniKingaku7.TabStop = False
        Me.txtKaniKingaku7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaniKingaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaniKingaku7.Value = Nothing
        '
        'lblIppanKingaku7No
        '
        appearance5.BorderColor = System.Drawing.Color.Black
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku7No.Appearance = appearance5
        Me.lblIppanKingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku7No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku7No.Location = New System.Drawing.Point(184, 192)
        Me.lblIppanKingaku7No.Name = "lblIppanKingaku7No"
        Me.lblIppanKingaku7No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku7No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku7No.TabIndex = 1208
        Me.lblIppanKingaku7No.Text = "⑦"
        '
        'lblKaniKingaku7x1
        '
        appearance6.BorderColor = System.Drawing.Color.Black
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku7x1.Appearance = appearance6
        Me.lblKaniKingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku7x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku7x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku7x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku7x1.Location = New System.Drawing.Point(27, 192)
        Me.lblKaniKingaku7x1.Name = "lblKaniKingaku7x1"
        Me.lblKaniKingaku7x1.Size = New System.Drawing.Size(158, 31)
        Me.lblKaniKingaku7x1.TabIndex = 1207
        Me.lblKaniKingaku7x1.Text = "控　除　税　額　小　計　(④＋⑤＋⑥)"
        '
        'lblBango6
        '
        appearance7.BorderColor = System.Drawing.Color.Black
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblBango6.Appearance = appearance7
        Me.lblBango6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango6.Location = New System.Drawing.Point(384, 168)
        Me.lblBango6.Name = "lblBango6"
        Me.lblBango6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango6.Size = New System.Drawing.Size(25, 25)
        Me.lblBango6.TabIndex = 1206
        Me.lblBango6.Text = "10"
        '
        'lblIppanKingaku6No
        '
        appearance8.BorderColor = System.Drawing.Color.Black
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku6No.Appearance = appearance8
        Me.lblIppanKingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku6No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku6No.Location = New System.Drawing.Point(184, 168)
        Me.lblIppanKingaku6No.Name = "lblIppanKingaku6No"
        Me.lblIppanKingaku6No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku6No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku6No.TabIndex = 1203
        Me.lblIppanKingaku6No.Text = "⑥"
        '
        'lblKaniKingaku6x1
        '
        appearance9.BorderColor = System.Drawing.Color.Black
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku6x1.Appearance = appearance9
        Me.lblKaniKingaku6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku6x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku6x1.JustifyFull = True
        Me.lblKaniKingaku6x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku6x1.JustifyPaddingRight = 5
        Me.lblKaniKingaku6x1.Location = New System.Drawing.Point(27, 168)
        Me.lblKaniKingaku6x1.Name = "lblKaniKingaku6x1"
        Me.lblKaniKingaku6x1.Size = New System.Drawing.Size(158, 25)
        Me.lblKaniKingaku6x1.TabIndex = 1202
        Me.lblKaniKingaku6x1.Text = "貸倒れに係る税額"
        '
        'lblBango5
        '
        appearance10.BorderColor = System.Drawing.Color.Black
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblBango5.Appearance = appearance10
        Me.lblBango5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango5.Location = New System.Drawing.Point(384, 138)
        Me.lblBango5.Name = "lblBango5"
        Me.lblBango5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango5.Size = New System.Drawing.Size(25, 31)
        Me.lblBango5.TabIndex = 1201
        Me.lblBango5.Text = "09"
        '
        'lblIppanKingaku5No
        '
        appearance11.BorderColor = System.Drawing.Color.Black
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku5No.Appearance = appearance11
        Me.lblIppanKingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku5No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku5No.Location = New System.Drawing.Point(184, 138)
        Me.lblIppanKingaku5No.Name = "lblIppanKingaku5No"
        Me.lblIppanKingaku5No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku5No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku5No.TabIndex = 1198
        Me.lblIppanKingaku5No.Text = "⑤"
        '
        'lblKojozeigaku
        '
        appearance12.BorderColor = System.Drawing.Color.Black
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblKojozeigaku.Appearance = appearance12
        Me.lblKojozeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojozeigaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojozeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojozeigaku.Location = New System.Drawing.Point(5, 114)
        Me.lblKojozeigaku.Name = "lblKojozeigaku"
        Me.lblKojozeigaku.Size = New System.Drawing.Size(23, 109)
        Me.lblKojozeigaku.TabIndex = 1196
        Me.lblKojozeigaku.Text = "控" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'lblBango4
        '
        appearance13.BorderColor = System.Drawing.Color.Black
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblBango4.Appearance = appearance13
        Me.lblBango4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango4.Location = New System.Drawing.Point(384, 114)
        Me.lblBango4.Name = "lblBango4"
        Me.lblBango4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango4.Size = New System.Drawing.Size(25, 25)
        Me.lblBango4.TabIndex = 909
        Me.lblBango4.Text = "08"
        '
        'lblIppanKingaku4No
        '
        appearance14.BorderColor = System.Drawing.Color.Black
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku4No.Appearance = appearance14
        Me.lblIppanKingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku4No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku4No.Location = New System.Drawing.Point(184, 114)
        Me.lblIppanKingaku4No.Name = "lblIppanKingaku4No"
        Me.lblIppanKingaku4No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku4No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku4No.TabIndex = 906
        Me.lblIppanKingaku4No.Text = "④"
        '
        'lblKaniKingaku4x1
        '
        appearance15.BorderColor = System.Drawing.Color.Black
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku4x1.Appearance = appearance15
        Me.lblKaniKingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku4x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku4x1.JustifyFull = True
        Me.lblKaniKingaku4x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku4x1.JustifyPaddingRight = 5
        Me.lblKaniKingaku4x1.Location = New System.Drawing.Point(27, 114)
        Me.lblKaniKingaku4x1.Name = "lblKaniKingaku4x1"
        Me.lblKaniKingaku4x1.Size = New System.Drawing.Size(158, 25)
        Me.lblKaniKingaku4x1.TabIndex = 905
        Me.lblKaniKingaku4x1.Text = "控除対象仕入税額"
        '
        'lblBango3
        '
        appearance16.BorderColor = System.Drawing.Color.Black
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblBango3.Appearance = appearance16
        Me.lblBango3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango3.Location = New System.Drawing.Point(384, 90)
        Me.lblBango3.Name = "lblBango3"
        Me.lblBango3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango3.Size = New System.Drawing.Size(25, 25)
        Me.lblBango3.TabIndex = 903
        Me.lblBango3.Text = "07"
        '
        'lblIppanKingaku3No
        '
        appearance17.BorderColor = System.Drawing.Color.Black
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku3No.Appearance = appearance17
        Me.lblIppanKingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku3No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku3No.Location = New System.Drawing.Point(184, 90)
        Me.lblIppanKingaku3No.Name = "lblIppanKingaku3No"
        Me.lblIppanKingaku3No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku3No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku3No.TabIndex = 900
        Me.lblIppanKingaku3No.Text = "③"
        '
        'lblKaniKingaku3x1
        '
        appearance18.BorderColor = System.Drawing.Color.Black
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku3x1.Appearance = appearance18
        Me.lblKaniKingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku3x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku3x1.JustifyFull = True
        Me.lblKaniKingaku3x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku3x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku3x1.Location = New System.Drawing.Point(5, 90)
        Me.lblKaniKingaku3x1.Name = "lblKaniKingaku3x1"
        Me.lblKaniKingaku3x1.Size = New System.Drawing.Size(180, 25)
        Me.lblKaniKingaku3x1.TabIndex = 899
        Me.lblKaniKingaku3x1.Text = "貸倒回収に係る消費税額"
        '
        'lblBango2
        '
        appearance19.BorderColor = System.Drawing.Color.Black
        appearance19.TextHAlignAsString = "Center"
        appearance19.TextVAlignAsString = "Middle"
        Me.lblBango2.Appearance = appearance19
        Me.lblBango2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango2.Location = New System.Drawing.Point(384, 66)
        Me.lblBango2.Name = "lblBango2"
        Me.lblBango2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango2.Size = New System.Drawing.Size(25, 25)
        Me.lblBango2.TabIndex = 898
        Me.lblBango2.Text = "06"
        '
        'lblIppanKingaku2No
        '
        appearance20.BorderColor = System.Drawing.Color.Black
        appearance20.TextHAlignAsString = "Center"
        appearance20.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku2No.Appearance = appearance20
        Me.lblIppanKingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku2No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku2No.Location = New System.Drawing.Point(184, 66)
        Me.lblIppanKingaku2No.Name = "lblIppanKingaku2No"
        Me.lblIppanKingaku2No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku2No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku2No.TabIndex = 895
        Me.lblIppanKingaku2No.Text = "②"
        '
        'lblKaniKingaku2x1
        '
        appearance21.BorderColor = System.Drawing.Color.Black
        appearance21.TextHAlignAsString = "Center"
        appearance21.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku2x1.Appearance = appearance21
        Me.lblKaniKingaku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku2x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku2x1.JustifyFull = True
        Me.lblKaniKingaku2x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku2x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku2x1.Location = New System.Drawing.Point(5, 66)
        Me.lblKaniKingaku2x1.Name = "lblKaniKingaku2x1"
        Me.lblKaniKingaku2x1.Size = New System.Drawing.Size(180, 25)
        Me.lblKaniKingaku2x1.TabIndex = 894
        Me.lblKaniKingaku2x1.Text = "消費税額"
        '
        'lblBango1
        '
        appearance22.BorderColor = System.Drawing.Color.Black
        appearance22.TextHAlignAsString = "Center"
        appearance22.TextVAlignAsString = "Middle"
        Me.lblBango1.Appearance = appearance22
        Me.lblBango1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango1.Location = New System.Drawing.Point(384, 42)
        Me.lblBango1.Name = "lblBango1"
        Me.lblBango1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango1.Size = New System.Drawing.Size(25, 25)
        Me.lblBango1.TabIndex = 893
        Me.lblBango1.Text = "03"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(209, 42)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(200, 1)
        Me.JalnorexLine6.TabIndex = 892
        Me.JalnorexLine6.TabStop = False
        '
        'lblIppanKingaku1No
        '
        appearance23.BorderColor = System.Drawing.Color.Black
        appearance23.TextHAlignAsString = "Center"
        appearance23.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku1No.Appearance = appearance23
        Me.lblIppanKingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku1No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
    End Sub

End Class
