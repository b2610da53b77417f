Partial Public Class frmShz6ShuShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    Friend WithEvents txtKaniKingaku3 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKaniKingaku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKaniKingaku8 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKaniKingaku7 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKaniKingaku3
        '
        Me.txtKaniKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku3.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtKaniKingaku3.Location = New System.Drawing.Point(216, 92)
        Me.txtKaniKingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtKaniKingaku3.Name = "txtKaniKingaku3"
        Me.txtKaniKingaku3.ReadOnly = True
        Me.txtKaniKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku3.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku3.TabIndex = 2
        Me.txtKaniKingaku3.Value = Nothing
        '
        'txtKaniKingaku2
        '
        Me.txtKaniKingaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKaniKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku2.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtKaniKingaku2.Location = New System.Drawing.Point(216, 68)
        Me.txtKaniKingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtKaniKingaku2.Name = "txtKaniKingaku2"
        Me.txtKaniKingaku2.ReadOnly = True
        Me.txtKaniKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku2.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku2.TabIndex = 1
        Me.txtKaniKingaku2.Value = Nothing
        '
        'lblBango7
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblBango7.Appearance = Appearance1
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
        Me.txtKaniKingaku8.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKaniKingaku8.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku8.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtKaniKingaku8.Location = New System.Drawing.Point(216, 227)
        Me.txtKaniKingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtKaniKingaku8.Name = "txtKaniKingaku8"
        Me.txtKaniKingaku8.ReadOnly = True
        Me.txtKaniKingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku8.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku8.TabIndex = 7
        Me.txtKaniKingaku8.TabStop = False
        Me.txtKaniKingaku8.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKaniKingaku8.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKaniKingaku8.Value = Nothing
        '
        'lblKaniKingaku8x2
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku8x2.Appearance = Appearance2
        Me.lblKaniKingaku8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku8x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku8x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku8x2.Location = New System.Drawing.Point(184, 222)
        Me.lblKaniKingaku8x2.Name = "lblKaniKingaku8x2"
        Me.lblKaniKingaku8x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku8x2.Size = New System.Drawing.Size(25, 31)
        Me.lblKaniKingaku8x2.TabIndex = 1213
        Me.lblKaniKingaku8x2.Text = "⑧"
        '
        'lblKaniKingaku8x1
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku8x1.Appearance = Appearance3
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
        Me.txtKaniKingaku7.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKaniKingaku7.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku7.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtKaniKingaku7.Location = New System.Drawing.Point(216, 197)
        Me.txtKaniKingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtKaniKingaku7.Name = "txtKaniKingaku7"
        Me.txtKaniKingaku7.ReadOnly = True
        Me.txtKaniKingaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku7.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku7.TabIndex = 6
        Me.txtKaniKingaku7.TabStop = False
        Me.txtKaniKingaku7.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKaniKingaku7.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKaniKingaku7.Value = Nothing
        '
        'lblKaniKingaku7x2
        '
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku7x2.Appearance = Appearance4
        Me.lblKaniKingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku7x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku7x2.Location = New System.Drawing.Point(184, 192)
        Me.lblKaniKingaku7x2.Name = "lblKaniKingaku7x2"
        Me.lblKaniKingaku7x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku7x2.Size = New System.Drawing.Size(25, 31)
        Me.lblKaniKingaku7x2.TabIndex = 1208
        Me.lblKaniKingaku7x2.Text = "⑦"
        '
        'lblKaniKingaku7x1
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku7x1.Appearance = Appearance5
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
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblBango6.Appearance = Appearance6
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
        'lblKaniKingaku6x2
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku6x2.Appearance = Appearance7
        Me.lblKaniKingaku6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku6x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku6x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku6x2.Location = New System.Drawing.Point(184, 168)
        Me.lblKaniKingaku6x2.Name = "lblKaniKingaku6x2"
        Me.lblKaniKingaku6x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku6x2.Size = New System.Drawing.Size(25, 25)
        Me.lblKaniKingaku6x2.TabIndex = 1203
        Me.lblKaniKingaku6x2.Text = "⑥"
        '
        'lblKaniKingaku6x1
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku6x1.Appearance = Appearance8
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
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblBango5.Appearance = Appearance9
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
        'lblKaniKingaku5x3
        '
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku5x3.Appearance = Appearance10
        Me.lblKaniKingaku5x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku5x3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku5x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku5x3.Location = New System.Drawing.Point(184, 138)
        Me.lblKaniKingaku5x3.Name = "lblKaniKingaku5x3"
        Me.lblKaniKingaku5x3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku5x3.Size = New System.Drawing.Size(25, 31)
        Me.lblKaniKingaku5x3.TabIndex = 1198
        Me.lblKaniKingaku5x3.Text = "⑤"
        '
        'lblKojozeigaku
        '
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKojozeigaku.Appearance = Appearance11
        Me.lblKojozeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojozeigaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojozeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojozeigaku.Location = New System.Drawing.Point(5, 114)
        Me.lblKojozeigaku.Name = "lblKojozeigaku"
        Me.lblKojozeigaku.Size = New System.Drawing.Size(23, 109)
        Me.lblKojozeigaku.TabIndex = 1196
        Me.lblKojozeigaku.Text = "控" & vbCrLf & vbCrLf & "除" & vbCrLf & vbCrLf & "税" & vbCrLf & vbCrLf & "額"
        '
        'lblBango4
        '
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblBango4.Appearance = Appearance12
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
        'lblKaniKingaku4x2
        '
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku4x2.Appearance = Appearance13
        Me.lblKaniKingaku4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku4x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku4x2.Location = New System.Drawing.Point(184, 114)
        Me.lblKaniKingaku4x2.Name = "lblKaniKingaku4x2"
        Me.lblKaniKingaku4x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku4x2.Size = New System.Drawing.Size(25, 25)
        Me.lblKaniKingaku4x2.TabIndex = 906
        Me.lblKaniKingaku4x2.Text = "④"
        '
        'lblKaniKingaku4x1
        '
        Appearance14.BorderColor = System.Drawing.Color.Black
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku4x1.Appearance = Appearance14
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
        Appearance15.BorderColor = System.Drawing.Color.Black
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblBango3.Appearance = Appearance15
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
        'lblKaniKingaku3x2
        '
        Appearance16.BorderColor = System.Drawing.Color.Black
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku3x2.Appearance = Appearance16
        Me.lblKaniKingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku3x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku3x2.Location = New System.Drawing.Point(184, 90)
        Me.lblKaniKingaku3x2.Name = "lblKaniKingaku3x2"
        Me.lblKaniKingaku3x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku3x2.Size = New System.Drawing.Size(25, 25)
        Me.lblKaniKingaku3x2.TabIndex = 900
        Me.lblKaniKingaku3x2.Text = "③"
        '
        'lblKaniKingaku3x1
        '
        Appearance17.BorderColor = System.Drawing.Color.Black
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku3x1.Appearance = Appearance17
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
        Appearance18.BorderColor = System.Drawing.Color.Black
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblBango2.Appearance = Appearance18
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
        'lblKaniKingaku2x2
        '
        Appearance19.BorderColor = System.Drawing.Color.Black
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku2x2.Appearance = Appearance19
        Me.lblKaniKingaku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku2x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku2x2.Location = New System.Drawing.Point(184, 66)
        Me.lblKaniKingaku2x2.Name = "lblKaniKingaku2x2"
        Me.lblKaniKingaku2x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku2x2.Size = New System.Drawing.Size(25, 25)
        Me.lblKaniKingaku2x2.TabIndex = 895
        Me.lblKaniKingaku2x2.Text = "②"
        '
        'lblKaniKingaku2x1
        '
        Appearance20.BorderColor = System.Drawing.Color.Black
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku2x1.Appearance = Appearance20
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
        Appearance21.BorderColor = System.Drawing.Color.Black
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblBango1.Appearance = Appearance21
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
        'lblKaniKingaku1x2
        '
        Appearance22.BorderColor = System.Drawing.Color.Black
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku1x2.Appearance = Appearance22
        Me.lblKaniKingaku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku1x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku1x2.Location = New System.Drawing.Point(184, 27)
        Me.lblKaniKingaku1x2.Name = "lblKaniKingaku1x2"
        Me.lblKaniKingaku1x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKaniKingaku1x2.Size = New System.Drawing.Size(25, 40)
        Me.lblKaniKingaku1x2.TabIndex = 890
        Me.lblKaniKingaku1x2.Text = "①"
        '
        'lblKaniKingaku1x1
        '
        Appearance23.BorderColor = System.Drawing.Color.Black
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKaniKingaku1x1.Appearance = Appearance23
        Me.lblKaniKingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku1x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaniKingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku1x1.JustifyFull = True
        Me.lblKaniKingaku1x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku1x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku1x1.Location = New System.Drawing.Point(5, 27)
        Me.lblKaniKingaku1x1.Name = "lblKaniKingaku1x1"
        Me.lblKaniKingaku1x1.Size = New System.Drawing.Size(180, 40)
        Me.lblKaniKingaku1x1.TabIndex = 866
        Me.lblKaniKingaku1x1.Text = "課税標準額"
        '
        'lblShohizeiKeisan
        '
        Appearance24.BorderColor = System.Drawing.Color.Black
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblShohizeiKeisan.Appearance = Appearance24
        Me.lblShohizeiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShohizeiKeisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeiKeisan.JustifyFull = True
        Me.lblShohizeiKeisan.JustifyPaddingLeft = 20
        Me.lblShohizeiKeisan.JustifyPaddingRight = 20
        Me.lblShohizeiKeisan.Location = New System.Drawing.Point(5, 3)
        Me.lblShohizeiKeisan.Name = "lblShohizeiKeisan"
        Me.lblShohizeiKeisan.Size = New System.Drawing.Size(404, 25)
        Me.lblShohizeiKeisan.TabIndex = 865
        Me.lblShohizeiKeisan.Text = "この申告書による消費税の税額の計算"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine4.Location = New System.Drawing.Point(208, 66)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine4.TabIndex = 1231
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine11.Location = New System.Drawing.Point(208, 222)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine11.TabIndex = 1237
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine10.Location = New System.Drawing.Point(208, 192)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine10.TabIndex = 1236
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
