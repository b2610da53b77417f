Partial Public Class frmShz8PerKazeiShiire
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKazeiShiireKingaku14No
        '
        Me.lblKazeiShiireKingaku14No.Name = "lblKazeiShiireKingaku14No"
        Me.lblKazeiShiireKingaku14No.Size = New System.Drawing.Size(20, 127)
        Me.lblKazeiShiireKingaku14No.TabIndex = 1804
        Me.lblKazeiShiireKingaku14No.Text = "⑭"
        '
        'lblKazeiShiireKingaku13No
        '
        Appearance140.TextHAlignAsString = "Center"
        Appearance140.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku13No.Appearance = Appearance140
        Me.lblKazeiShiireKingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku13No.Location = New System.Drawing.Point(562, 586)
        Me.lblKazeiShiireKingaku13No.Name = "lblKazeiShiireKingaku13No"
        Me.lblKazeiShiireKingaku13No.Size = New System.Drawing.Size(20, 40)
        Me.lblKazeiShiireKingaku13No.TabIndex = 1803
        Me.lblKazeiShiireKingaku13No.Text = "⑬"
        '
        'lblKazeiShiireKingaku16x1
        '
        Appearance141.TextHAlignAsString = "Center"
        Appearance141.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku16x1.Appearance = Appearance141
        Me.lblKazeiShiireKingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku16x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku16x1.JustifyFull = True
        Me.lblKazeiShiireKingaku16x1.JustifyPaddingLeft = 100
        Me.lblKazeiShiireKingaku16x1.JustifyPaddingRight = 100
        Me.lblKazeiShiireKingaku16x1.Location = New System.Drawing.Point(76, 898)
        Me.lblKazeiShiireKingaku16x1.Name = "lblKazeiShiireKingaku16x1"
        Me.lblKazeiShiireKingaku16x1.Size = New System.Drawing.Size(482, 16)
        Me.lblKazeiShiireKingaku16x1.TabIndex = 1802
        Me.lblKazeiShiireKingaku16x1.Text = "合計（⑭＋⑮）"
        '
        'lblYen4
        '
        Me.lblYen4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(1048, 631)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(13, 11)
        Me.lblYen4.TabIndex = 1800
        Me.lblYen4.Text = "円"
        '
        'txtKazeiShiireKingaku16
        '
        Me.txtKazeiShiireKingaku16.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku16.CalculateValue = CType(0, Long)
        Me.txtKazeiShiireKingaku16.ClearAction = GrapeCity.Win.Input.ClearAction.PromptValueReset
        Me.txtKazeiShiireKingaku16.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku16.Location = New System.Drawing.Point(746, 894)
        Me.txtKazeiShiireKingaku16.MaxValue = CType(99999999999999, Long)
        Me.txtKazeiShiireKingaku16.MinValue = CType(-99999999999999, Long)
        Me.txtKazeiShiireKingaku16.Name = "txtKazeiShiireKingaku16"
        Me.txtKazeiShiireKingaku16.ReadOnly = True
        Me.txtKazeiShiireKingaku16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku16.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiShiireKingaku16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku16.TabIndex = 30
        Me.txtKazeiShiireKingaku16.TabStop = False
        Me.txtKazeiShiireKingaku16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku16.Value = Nothing
        '
        'txtKazeiShiireKingaku15
        '
        Me.txtKazeiShiireKingaku15.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku15.CalculateValue = CType(0, Long)
        Me.txtKazeiShiireKingaku15.ClearAction = GrapeCity.Win.Input.ClearAction.PromptValueReset
        Me.txtKazeiShiireKingaku15.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku15.Location = New System.Drawing.Point(746, 807)
        Me.txtKazeiShiireKingaku15.MaxValue = CType(99999999999999, Long)
        Me.txtKazeiShiireKingaku15.MinValue = CType(-99999999999999, Long)
        Me.txtKazeiShiireKingaku15.Name = "txtKazeiShiireKingaku15"
        Me.txtKazeiShiireKingaku15.ReadOnly = True
        Me.txtKazeiShiireKingaku15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku15.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiShiireKingaku15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku15.TabIndex = 29
        Me.txtKazeiShiireKingaku15.TabStop = False
        Me.txtKazeiShiireKingaku15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku15.Value = Nothing
        '
        'txtKazeiShiireKingaku14
        '
        Me.txtKazeiShiireKingaku14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku14.CalculateValue = CType(0, Long)
        Me.txtKazeiShiireKingaku14.ClearAction = GrapeCity.Win.Input.ClearAction.PromptValueReset
        Me.txtKazeiShiireKingaku14.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku14.Location = New System.Drawing.Point(746, 679)
        Me.txtKazeiShiireKingaku14.MaxValue = CType(99999999999999, Long)
        Me.txtKazeiShiireKingaku14.MinValue = CType(-99999999999999, Long)
        Me.txtKazeiShiireKingaku14.Name = "txtKazeiShiireKingaku14"
        Me.txtKazeiShiireKingaku14.ReadOnly = True
        Me.txtKazeiShiireKingaku14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku14.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiShiireKingaku14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku14.TabIndex = 25
        Me.txtKazeiShiireKingaku14.TabStop = False
        Me.txtKazeiShiireKingaku14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku14.Value = Nothing
        '
        'txtKazeiShiireZeikomi15
        '
        Me.txtKazeiShiireZeikomi15.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi15.CalculateValue = CType(0, Long)
        Me.txtKazeiShiireZeikomi15.ClearAction = GrapeCity.Win.Input.ClearAction.PromptValueReset
        Me.txtKazeiShiireZeikomi15.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireZeikomi15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi15.Location = New System.Drawing.Point(164, 807)
        Me.txtKazeiShiireZeikomi15.MaxValue = CType(99999999999999, Long)
        Me.txtKazeiShiireZeikomi15.MinValue = CType(-99999999999999, Long)
        Me.txtKazeiShiireZeikomi15.Name = "txtKazeiShiireZeikomi15"
        Me.txtKazeiShiireZeikomi15.ReadOnly = True
        Me.txtKazeiShiireZeikomi15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireZeikomi15.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiShiireZeikomi15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi15.TabIndex = 28
        Me.txtKazeiShiireZeikomi15.TabStop = False
        Me.txtKazeiShiireZeikomi15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireZeikomi15.Value = Nothing
        '
        'txtKazeiShiireZeikomi14
        '
        Me.txtKazeiShiireZeikomi14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi14.CalculateValue = CType(0, Long)
        Me.txtKazeiShiireZeikomi14.ClearAction = GrapeCity.Win.Input.ClearAction.PromptValueReset
        Me.txtKazeiShiireZeikomi14.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireZeikomi14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi14.Location = New System.Drawing.Point(163, 679)
        Me.txtKazeiShiireZeikomi14.MaxValue = CType(99999999999999, Long)
        Me.txtKazeiShiireZeikomi14.MinValue = CType(-99999999999999, Long)
        Me.txtKazeiShiireZeikomi14.Name = "txtKazeiShiireZeikomi14"
        Me.txtKazeiShiireZeikomi14.ReadOnly = True
        Me.txtKazeiShiireZeikomi14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireZeikomi14.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiShiireZeikomi14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi14.TabIndex = 24
        Me.txtKazeiShiireZeikomi14.TabStop = False
        Me.txtKazeiShiireZeikomi14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireZeikomi14.Value = Nothing
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(74, 627)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 300)
        Me.JalnorexLine39.TabIndex = 1797
        Me.JalnorexLine39.TabStop = False
        '
        'lblKazeiShiireKingaku15x2x2
        '
        Me.lblKazeiShiireKingaku15x2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku15x2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku15x2x2.JustifyFull = True
        Me.lblKazeiShiireKingaku15x2x2.Location = New System.Drawing.Point(76, 866)
        Me.lblKazeiShiireKingaku15x2x2.Name = "lblKazeiShiireKingaku15x2x2"
        Me.lblKazeiShiireKingaku15x2x2.Size = New System.Drawing.Size(483, 18)
        Me.lblKazeiShiireKingaku15x2x2.TabIndex = 1795
        Me.lblKazeiShiireKingaku15x2x2.Text = "外の取引に係る仮払消費税等の金額を加算して計算します。"
        '
        'lblKazeiShiireKingaku15x2x1
        '
        Me.lblKazeiShiireKingaku15x2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku15x2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku15x2x1.JustifyFull = True
        Me.lblKazeiShiireKingaku15x2x1.Location = New System.Drawing.Point(94, 847)
        Me.lblKazeiShiireKingaku15x2x1.Name = "lblKazeiShiireKingaku15x2x1"
        Me.lblKazeiShiireKingaku15x2x1.Size = New System.Drawing.Size(465, 18)
        Me.lblKazeiShiireKingaku15x2x1.TabIndex = 1795
        Me.lblKazeiShiireKingaku15x2x1.Text = "税抜経理方式によっている場合、⑬Ｃ欄の金額に輸入取引以"
        '
        'linKazeiShiireZeikomi15Shiki
        '
        Me.linKazeiShiireZeikomi15Shiki.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linKazeiShiireZeikomi15Shiki.Location = New System.Drawing.Point(388, 818)
        Me.linKazeiShiireZeikomi15Shiki.Name = "linKazeiShiireZeikomi15Shiki"
        Me.linKazeiShiireZeikomi15Shiki.Size = New System.Drawing.Size(39, 1)
        Me.linKazeiShiireZeikomi15Shiki.TabIndex = 1794
        Me.linKazeiShiireZeikomi15Shiki.TabStop = False
        '
        'lblKazeiShiireKingaku14x2x2
        '
        Me.lblKazeiShiireKingaku14x2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku14x2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku14x2x2.JustifyFull = True
        Me.lblKazeiShiireKingaku14x2x2.Location = New System.Drawing.Point(76, 736)
        Me.lblKazeiShiireKingaku14x2x2.Name = "lblKazeiShiireKingaku14x2x2"
        Me.lblKazeiShiireKingaku14x2x2.Size = New System.Drawing.Size(483, 18)
        Me.lblKazeiShiireKingaku14x2x2.TabIndex = 1795
        Me.lblKazeiShiireKingaku14x2x2.Text = "外の取引に係る仮払消費税の金額を加算して計算します。"
        '
        'lblKazeiShiireKingaku14x2x1
        '
        Me.lblKazeiShiireKingaku14x2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku14x2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku14x2x1.JustifyFull = True
        Me.lblKazeiShiireKingaku14x2x1.Location = New System.Drawing.Point(94, 718)
        Me.lblKazeiShiireKingaku14x2x1.Name = "lblKazeiShiireKingaku14x2x1"
        Me.lblKazeiShiireKingaku14x2x1.Size = New System.Drawing.Size(465, 18)
        Me.lblKazeiShiireKingaku14x2x1.TabIndex = 1795
        Me.lblKazeiShiireKingaku14x2x1.Text = "税抜経理方式によっている場合、⑬Ｂ欄の金額に輸入取引以"
        '
        'lblKazeiShiireZeikomi15Shiki3
        '
        Me.lblKazeiShiireZeikomi15Shiki3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireZeikomi15Shiki3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireZeikomi15Shiki3.Location = New System.Drawing.Point(394, 823)
        Me.lblKazeiShiireZeikomi15Shiki3.Name = "lblKazeiShiireZeikomi15Shiki3"
        Me.lblKazeiShiireZeikomi15Shiki3.Size = New System.Drawing.Size(29, 15)
        Me.lblKazeiShiireZeikomi15Shiki3.TabIndex = 1793
        Me.lblKazeiShiireZeikomi15Shiki3.Text = "108"
        '
        'linKazeiShiireZeikomi14Shiki
        '
        Me.linKazeiShiireZeikomi14Shiki.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linKazeiShiireZeikomi14Shiki.Location = New System.Drawing.Point(388, 692)
        Me.linKazeiShiireZeikomi14Shiki.Name = "linKazeiShiireZeikomi14Shiki"
        Me.linKazeiShiireZeikomi14Shiki.Size = New System.Drawing.Size(39, 1)
        Me.linKazeiShiireZeikomi14Shiki.TabIndex = 1794
        Me.linKazeiShiireZeikomi14Shiki.TabStop = False
        '
        'lblKazeiShiireZeikomi15Shiki2
        '
        Me.lblKazeiShiireZeikomi15Shiki2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireZeikomi15Shiki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireZeikomi15Shiki2.Location = New System.Drawing.Point(394, 799)
        Me.lblKazeiShiireZeikomi15Shiki2.Name = "lblKazeiShiireZeikomi15Shiki2"
        Me.lblKazeiShiireZeikomi15Shiki2.Size = New System.Drawing.Size(29, 15)
        Me.lblKazeiShiireZeikomi15Shiki2.TabIndex = 1792
        Me.lblKazeiShiireZeikomi15Shiki2.Text = "6.3"
        '
        'lblKazeiShiireZeikomi14Shiki3
        '
        Me.lblKazeiShiireZeikomi14Shiki3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireZeikomi14Shiki3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireZeikomi14Shiki3.Location = New System.Drawing.Point(393, 697)
        Me.lblKazeiShiireZeikomi14Shiki3.Name = "lblKazeiShiireZeikomi14Shiki3"
        Me.lblKazeiShiireZeikomi14Shiki3.Size = New System.Drawing.Size(29, 15)
        Me.lblKazeiShiireZeikomi14Shiki3.TabIndex = 1793
        Me.lblKazeiShiireZeikomi14Shiki3.Text = "105"
        '
        'lblKazeiShiireZeikomi15Shiki1
        '
        Me.lblKazeiShiireZeikomi15Shiki1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireZeikomi15Shiki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireZeikomi15Shiki1.Location = New System.Drawing.Point(331, 810)
        Me.lblKazeiShiireZeikomi15Shiki1.Name = "lblKazeiShiireZeikomi15Shiki1"
        Me.lblKazeiShiireZeikomi15Shiki1.Size = New System.Drawing.Size(52, 14)
        Me.lblKazeiShiireZeikomi15Shiki1.TabIndex = 1791
        Me.lblKazeiShiireZeikomi15Shiki1.Text = "円　Ｘ"
        '
        'lblKazeiShiireZeikomi14Shiki2
        '
        Me.lblKazeiShiireZeikomi14Shiki2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireZeikomi14Shiki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireZeikomi14Shiki2.Location = New System.Drawing.Point(393, 674)
        Me.lblKazeiShiireZeikomi14Shiki2.Name = "lblKazeiShiireZeikomi14Shiki2"
        Me.lblKazeiShiireZeikomi14Shiki2.Size = New System.Drawing.Size(29, 15)
        Me.lblKazeiShiireZeikomi14Shiki2.TabIndex = 1792
        Me.lblKazeiShiireZeikomi14Shiki2.Text = " 4"
        '
        'lblKazeiShiireKingaku15x1
        '
        Me.lblKazeiShiireKingaku15x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku15x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku15x1.Location = New System.Drawing.Point(76, 760)
        Me.lblKazeiShiireKingaku15x1.Name = "lblKazeiShiireKingaku15x1"
        Me.lblKazeiShiireKingaku15x1.Size = New System.Drawing.Size(130, 16)
        Me.lblKazeiShiireKingaku15x1.TabIndex = 1790
        Me.lblKazeiShiireKingaku15x1.Text = "（⑬Ｃ欄の金額）"
        '
        'lblKazeiShiireZeikomi14Shiki1
        '
        Me.lblKazeiShiireZeikomi14Shiki1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireZeikomi14Shiki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireZeikomi14Shiki1.Location = New System.Drawing.Point(330, 685)
        Me.lblKazeiShiireZeikomi14Shiki1.Name = "lblKazeiShiireZeikomi14Shiki1"
        Me.lblKazeiShiireZeikomi14Shiki1.Size = New System.Drawing.Size(52, 14)
        Me.lblKazeiShiireZeikomi14Shiki1.TabIndex = 1791
        Me.lblKazeiShiireZeikomi14Shiki1.Text = "円　Ｘ"
        '
        'pnlKazeiShiireKaribarai15
        '
        Me.pnlKazeiShiireKaribarai15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiShiireKaribarai15.Controls.Add(Me.txtKazeiShiireKaribarai15)
        Me.pnlKazeiShiireKaribarai15.Controls.Add(Me.lblKazeiShiireKaribarai15)
        Me.pnlKazeiShiireKaribarai15.Location = New System.Drawing.Point(223, 760)
        Me.pnlKazeiShiireKaribarai15.Name = "pnlKazeiShiireKaribarai15"
        Me.pnlKazeiShiireKaribarai15.Size = New System.Drawing.Size(336, 32)
        Me.pnlKazeiShiireKaribarai15.TabIndex = 27
        '
        'txtKazeiShiireKaribarai15
        '
        Me.txtKazeiShiireKaribarai15.CalculateValue = CType(0, Long)
        Me.txtKazeiShiireKaribarai15.ClearAction = GrapeCity.Win.Input.ClearAction.PromptValueReset
        Me.txtKazeiShiireKaribarai15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKaribarai15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai15.Location = New System.Drawing.Point(175, 4)
        Me.txtKazeiShiireKaribarai15.MaxValue = CType(99999999999999, Long)
        Me.txtKazeiShiireKaribarai15.MinValue = CType(-99999999999999, Long)
        Me.txtKazeiShiireKaribarai15.Name = "txtKazeiShiireKaribarai15"
        Me.txtKazeiShiireKaribarai15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKaribarai15.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiShiireKaribarai15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai15.TabIndex = 1
        Me.txtKazeiShiireKaribarai15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKaribarai15.Value = Nothing
        '
        'lblKazeiShiireKaribarai15
        '
        Appearance142.TextHAlignAsString = "Right"
        Me.lblKazeiShiireKaribarai15.Appearance = Appearance142
        Me.lblKazeiShiireKaribarai15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKaribarai15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKaribarai15.Location = New System.Drawing.Point(6, 9)
        Me.lblKazeiShiireKaribarai15.Name = "lblKazeiShiireKaribarai15"
        Me.lblKazeiShiireKaribarai15.Size = New System.Drawing.Size(163, 16)
        Me.lblKazeiShiireKaribarai15.TabIndex = 537
        Me.lblKazeiShiireKaribarai15.Text = "８％分の仮払消費税等"
        '
        'lblKazeiShiireKingaku14x1
        '
        Me.lblKazeiShiireKingaku14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku14x1.Location = New System.Drawing.Point(75, 631)
        Me.lblKazeiShiireKingaku14x1.Name = "lblKazeiShiireKingaku14x1"
        Me.lblKazeiShiireKingaku14x1.Size = New System.Drawing.Size(130, 16)
        Me.lblKazeiShiireKingaku14x1.TabIndex = 1790
        Me.lblKazeiShiireKingaku14x1.Text = "（⑬Ｂ欄の金額）"
        '
        'lblKazeiShiireKingaku15x3
        '
        Me.lblKazeiShiireKingaku15x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku15x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku15x3.Location = New System.Drawing.Point(585, 760)
        Me.lblKazeiShiireKingaku15x3.Name = "lblKazeiShiireKingaku15x3"
        Me.lblKazeiShiireKingaku15x3.Size = New System.Drawing.Size(166, 16)
        Me.lblKazeiShiireKingaku15x3.TabIndex = 1789
        Me.lblKazeiShiireKingaku15x3.Text = "（１円未満の端数切捨て）"
        '
        'pnlKazeiShiireKaribarai14
        '
        Me.pnlKazeiShiireKaribarai14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiShiireKaribarai14.Controls.Add(Me.txtKazeiShiireKaribarai14)
        Me.pnlKazeiShiireKaribarai14.Controls.Add(Me.lblKazeiShiireKaribarai14)
        Me.pnlKazeiShiireKaribarai14.Location = New System.Drawing.Point(223, 631)
        Me.pnlKazeiShiireKaribarai14.Name = "pnlKazeiShiireKaribarai14"
        Me.pnlKazeiShiireKaribarai14.Size = New System.Drawing.Size(336, 32)
        Me.pnlKazeiShiireKaribarai14.TabIndex = 24
        '
        'txtKazeiShiireKaribarai14
        '
        Me.txtKazeiShiireKaribarai14.CalculateValue = CType(0, Long)
        Me.txtKazeiShiireKaribarai14.ClearAction = GrapeCity.Win.Input.ClearAction.PromptValueReset
        Me.txtKazeiShiireKaribarai14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKaribarai14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai14.Location = New System.Drawing.Point(175, 3)
        Me.txtKazeiShiireKaribarai14.MaxValue = CType(99999999999999, Long)
        Me.txtKazeiShiireKaribarai14.MinValue = CType(-99999999999999, Long)
        Me.txtKazeiShiireKaribarai14.Name = "txtKazeiShiireKaribarai14"
        Me.txtKazeiShiireKaribarai14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKaribarai14.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiShiireKaribarai14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai14.TabIndex = 1
        Me.txtKazeiShiireKaribarai14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKaribarai14.Value = Nothing
        '
        'lblKazeiShiireKaribarai14
        '
        Appearance143.TextHAlignAsString = "Right"
        Me.lblKazeiShiireKaribarai14.Appearance = Appearance143
        Me.lblKazeiShiireKaribarai14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKaribarai14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKaribarai14.Location = New System.Drawing.Point(6, 9)
        Me.lblKazeiShiireKaribarai14.Name = "lblKazeiShiireKaribarai14"
        Me.lblKazeiShiireKaribarai14.Size = New System.Drawing.Size(163, 16)
        Me.lblKazeiShiireKaribarai14.TabIndex = 0
        Me.lblKazeiShiireKaribarai14.Text = "５％分の仮払消費税等"
        '
        'lblKazeiShiireKingaku14x3
        '
        Me.lblKazeiShiireKingaku14x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku14x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku14x3.Location = New System.Drawing.Point(585, 631)
        Me.lblKazeiShiireKingaku14x3.Name = "lblKazeiShiireKingaku14x3"
        Me.lblKazeiShiireKingaku14x3.Size = New System.Drawing.Size(166, 16)
        Me.lblKazeiShiireKingaku14x3.TabIndex = 1789
        Me.lblKazeiShiireKingaku14x3.Text = "（１円未満の端数切捨て）"
        '
        'txtKazeiShiireShotokuName
        '
        Me.txtKazeiShiireShotokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireShotokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireShotokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKazeiShiireShotokuName.Location = New System.Drawing.Point(19, 330)
        Me.txtKazeiShiireShotokuName.MaxLength = 6
        Me.txtKazeiShiireShotokuName.Multiline = True
        Me.txtKazeiShiireShotokuName.Name = "txtKazeiShiireShotokuName"
        Me.txtKazeiShiireShotokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireShotokuName.Size = New System.Drawing.Size(21, 50)
        Me.txtKazeiShiireShotokuName.TabIndex = 10
        '
        'lineY6
        '
        Me.lineY6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.lineY6.Location = New System.Drawing.Point(1, 326)
        Me.lineY6.Name = "lineY6"
        Me.lineY6.Size = New System.Drawing.Size(1064, 1)
        Me.lineY6.TabIndex = 63
    End Sub

End Class
