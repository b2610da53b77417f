Option Strict Off
Option Explicit On

Partial Public Class frmShz8PerKazeiUriage
    Inherits frmShz8PerTreePageBase
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKazeiUriageKingaku13No
        '
        Me.lblKazeiUriageKingaku13No.Size = New System.Drawing.Size(20, 41)
        Me.lblKazeiUriageKingaku13No.TabIndex = 1803
        Me.lblKazeiUriageKingaku13No.Text = "⑬"
        '
        'lblKazeiUriageKingaku16x1
        '
        Appearance5.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku16x1.Appearance = Appearance5
        Me.lblKazeiUriageKingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku16x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku16x1.JustifyFull = True
        Me.lblKazeiUriageKingaku16x1.JustifyPaddingLeft = 100
        Me.lblKazeiUriageKingaku16x1.JustifyPaddingRight = 100
        Me.lblKazeiUriageKingaku16x1.Location = New System.Drawing.Point(76, 900)
        Me.lblKazeiUriageKingaku16x1.Name = "lblKazeiUriageKingaku16x1"
        Me.lblKazeiUriageKingaku16x1.Size = New System.Drawing.Size(482, 16)
        Me.lblKazeiUriageKingaku16x1.TabIndex = 1802
        Me.lblKazeiUriageKingaku16x1.Text = "合計（⑭＋⑮）"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(75, 885)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(991, 1)
        Me.JalnorexLine43.TabIndex = 1801
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(74, 756)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(991, 1)
        Me.JalnorexLine40.TabIndex = 1801
        Me.JalnorexLine40.TabStop = False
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
        'txtKazeiUriageKingaku16
        '
        Me.txtKazeiUriageKingaku16.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku16.ClearAction = GrapeCity.Win.Input.ClearAction.ResetNull
        Me.txtKazeiUriageKingaku16.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku16.Location = New System.Drawing.Point(745, 894)
        Me.txtKazeiUriageKingaku16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku16.Name = "txtKazeiUriageKingaku16"
        Me.txtKazeiUriageKingaku16.ReadOnly = True
        Me.txtKazeiUriageKingaku16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Archive, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AddLine, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku16.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiUriageKingaku16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku16.TabIndex = 30
        Me.txtKazeiUriageKingaku16.TabStop = False
        Me.txtKazeiUriageKingaku16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku16.Value = Nothing
        '
        'txtKazeiUriageKingaku15
        '
        Me.txtKazeiUriageKingaku15.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku15.ClearAction = GrapeCity.Win.Input.ClearAction.ResetNull
        Me.txtKazeiUriageKingaku15.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku15.Location = New System.Drawing.Point(745, 808)
        Me.txtKazeiUriageKingaku15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku15.Name = "txtKazeiUriageKingaku15"
        Me.txtKazeiUriageKingaku15.ReadOnly = True
        Me.txtKazeiUriageKingaku15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Archive, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AddLine, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku15.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiUriageKingaku15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku15.TabIndex = 29
        Me.txtKazeiUriageKingaku15.TabStop = False
        Me.txtKazeiUriageKingaku15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku15.Value = Nothing
        '
        'txtKazeiUriageKingaku14
        '
        Me.txtKazeiUriageKingaku14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku14.ClearAction = GrapeCity.Win.Input.ClearAction.ResetNull
        Me.txtKazeiUriageKingaku14.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku14.Location = New System.Drawing.Point(745, 679)
        Me.txtKazeiUriageKingaku14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku14.Name = "txtKazeiUriageKingaku14"
        Me.txtKazeiUriageKingaku14.ReadOnly = True
        Me.txtKazeiUriageKingaku14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Archive, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AddLine, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku14.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiUriageKingaku14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku14.TabIndex = 26
        Me.txtKazeiUriageKingaku14.TabStop = False
        Me.txtKazeiUriageKingaku14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku14.Value = Nothing
        '
        'txtKazeiUriageZeikomi15
        '
        Me.txtKazeiUriageZeikomi15.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageZeikomi15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageZeikomi15.ClearAction = GrapeCity.Win.Input.ClearAction.ResetNull
        Me.txtKazeiUriageZeikomi15.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageZeikomi15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageZeikomi15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageZeikomi15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageZeikomi15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageZeikomi15.Location = New System.Drawing.Point(164, 808)
        Me.txtKazeiUriageZeikomi15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageZeikomi15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageZeikomi15.Name = "txtKazeiUriageZeikomi15"
        Me.txtKazeiUriageZeikomi15.ReadOnly = True
        Me.txtKazeiUriageZeikomi15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Archive, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AddLine, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageZeikomi15.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiUriageZeikomi15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageZeikomi15.TabIndex = 28
        Me.txtKazeiUriageZeikomi15.TabStop = False
        Me.txtKazeiUriageZeikomi15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageZeikomi15.Value = Nothing
        '
        'txtKazeiUriageZeikomi14
        '
        Me.txtKazeiUriageZeikomi14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageZeikomi14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageZeikomi14.ClearAction = GrapeCity.Win.Input.ClearAction.ResetNull
        Me.txtKazeiUriageZeikomi14.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageZeikomi14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageZeikomi14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageZeikomi14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageZeikomi14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageZeikomi14.Location = New System.Drawing.Point(163, 679)
        Me.txtKazeiUriageZeikomi14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageZeikomi14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageZeikomi14.Name = "txtKazeiUriageZeikomi14"
        Me.txtKazeiUriageZeikomi14.ReadOnly = True
        Me.txtKazeiUriageZeikomi14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Archive, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AddLine, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageZeikomi14.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiUriageZeikomi14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageZeikomi14.TabIndex = 25
        Me.txtKazeiUriageZeikomi14.TabStop = False
        Me.txtKazeiUriageZeikomi14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageZeikomi14.Value = Nothing
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine39.Location = New System.Drawing.Point(74, 627)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 300)
        Me.JalnorexLine39.TabIndex = 1797
        Me.JalnorexLine39.TabStop = False
        '
        'linKazeiUriageZeikomi15Shiki
        '
        Me.linKazeiUriageZeikomi15Shiki.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linKazeiUriageZeikomi15Shiki.Location = New System.Drawing.Point(389, 821)
        Me.linKazeiUriageZeikomi15Shiki.Name = "linKazeiUriageZeikomi15Shiki"
        Me.linKazeiUriageZeikomi15Shiki.Size = New System.Drawing.Size(39, 1)
        Me.linKazeiUriageZeikomi15Shiki.TabIndex = 1794
        Me.linKazeiUriageZeikomi15Shiki.TabStop = False
        '
        'lblKazeiUriageZeikomi15Shiki3
        '
        Me.lblKazeiUriageZeikomi15Shiki3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageZeikomi15Shiki3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageZeikomi15Shiki3.Location = New System.Drawing.Point(394, 823)
        Me.lblKazeiUriageZeikomi15Shiki3.Name = "lblKazeiUriageZeikomi15Shiki3"
        Me.lblKazeiUriageZeikomi15Shiki3.Size = New System.Drawing.Size(29, 15)
        Me.lblKazeiUriageZeikomi15Shiki3.TabIndex = 1793
        Me.lblKazeiUriageZeikomi15Shiki3.Text = "108"
        '
        'linKazeiUriageZeikomi14Shiki
        '
        Me.linKazeiUriageZeikomi14Shiki.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linKazeiUriageZeikomi14Shiki.Location = New System.Drawing.Point(388, 692)
        Me.linKazeiUriageZeikomi14Shiki.Name = "linKazeiUriageZeikomi14Shiki"
        Me.linKazeiUriageZeikomi14Shiki.Size = New System.Drawing.Size(39, 1)
        Me.linKazeiUriageZeikomi14Shiki.TabIndex = 1794
        Me.linKazeiUriageZeikomi14Shiki.TabStop = False
        '
        'lblKazeiUriageZeikomi15Shiki2
        '
        Me.lblKazeiUriageZeikomi15Shiki2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageZeikomi15Shiki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageZeikomi15Shiki2.Location = New System.Drawing.Point(394, 805)
        Me.lblKazeiUriageZeikomi15Shiki2.Name = "lblKazeiUriageZeikomi15Shiki2"
        Me.lblKazeiUriageZeikomi15Shiki2.Size = New System.Drawing.Size(29, 15)
        Me.lblKazeiUriageZeikomi15Shiki2.TabIndex = 1792
        Me.lblKazeiUriageZeikomi15Shiki2.Text = "100"
        '
        'lblKazeiUriageZeikomi14Shiki3
        '
        Me.lblKazeiUriageZeikomi14Shiki3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageZeikomi14Shiki3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageZeikomi14Shiki3.Location = New System.Drawing.Point(393, 694)
        Me.lblKazeiUriageZeikomi14Shiki3.Name = "lblKazeiUriageZeikomi14Shiki3"
        Me.lblKazeiUriageZeikomi14Shiki3.Size = New System.Drawing.Size(29, 15)
        Me.lblKazeiUriageZeikomi14Shiki3.TabIndex = 1793
        Me.lblKazeiUriageZeikomi14Shiki3.Text = "105"
        '
        'lblKazeiUriageZeikomi15Shiki1
        '
        Me.lblKazeiUriageZeikomi15Shiki1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageZeikomi15Shiki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageZeikomi15Shiki1.Location = New System.Drawing.Point(331, 814)
        Me.lblKazeiUriageZeikomi15Shiki1.Name = "lblKazeiUriageZeikomi15Shiki1"
        Me.lblKazeiUriageZeikomi15Shiki1.Size = New System.Drawing.Size(52, 14)
        Me.lblKazeiUriageZeikomi15Shiki1.TabIndex = 1791
        Me.lblKazeiUriageZeikomi15Shiki1.Text = "円　Ｘ"
        '
        'lblKazeiUriageZeikomi14Shiki2
        '
        Me.lblKazeiUriageZeikomi14Shiki2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageZeikomi14Shiki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageZeikomi14Shiki2.Location = New System.Drawing.Point(393, 676)
        Me.lblKazeiUriageZeikomi14Shiki2.Name = "lblKazeiUriageZeikomi14Shiki2"
        Me.lblKazeiUriageZeikomi14Shiki2.Size = New System.Drawing.Size(29, 15)
        Me.lblKazeiUriageZeikomi14Shiki2.TabIndex = 1792
        Me.lblKazeiUriageZeikomi14Shiki2.Text = "100"
        '
        'lblKazeiUriageKingaku15x1
        '
        Me.lblKazeiUriageKingaku15x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku15x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku15x1.Location = New System.Drawing.Point(76, 760)
        Me.lblKazeiUriageKingaku15x1.Name = "lblKazeiUriageKingaku15x1"
        Me.lblKazeiUriageKingaku15x1.Size = New System.Drawing.Size(130, 16)
        Me.lblKazeiUriageKingaku15x1.TabIndex = 1790
        Me.lblKazeiUriageKingaku15x1.Text = "（⑬Ｃ欄の金額）"
        '
        'lblKazeiUriageZeikomi14Shiki1
        '
        Me.lblKazeiUriageZeikomi14Shiki1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageZeikomi14Shiki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageZeikomi14Shiki1.Location = New System.Drawing.Point(330, 685)
        Me.lblKazeiUriageZeikomi14Shiki1.Name = "lblKazeiUriageZeikomi14Shiki1"
        Me.lblKazeiUriageZeikomi14Shiki1.Size = New System.Drawing.Size(52, 14)
        Me.lblKazeiUriageZeikomi14Shiki1.TabIndex = 1791
        Me.lblKazeiUriageZeikomi14Shiki1.Text = "円　Ｘ"
        '
        'pnlKazeiUriageKariuke15
        '
        Me.pnlKazeiUriageKariuke15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiUriageKariuke15.Controls.Add(Me.txtKazeiUriageKariuke15)
        Me.pnlKazeiUriageKariuke15.Controls.Add(Me.lblKazeiUriageKariuke15)
        Me.pnlKazeiUriageKariuke15.Location = New System.Drawing.Point(223, 760)
        Me.pnlKazeiUriageKariuke15.Name = "pnlKazeiUriageKariuke15"
        Me.pnlKazeiUriageKariuke15.Size = New System.Drawing.Size(336, 32)
        Me.pnlKazeiUriageKariuke15.TabIndex = 27
        '
        'txtKazeiUriageKariuke15
        '
        Me.txtKazeiUriageKariuke15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKariuke15.ClearAction = GrapeCity.Win.Input.ClearAction.ResetNull
        Me.txtKazeiUriageKariuke15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKariuke15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKariuke15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke15.Location = New System.Drawing.Point(175, 4)
        Me.txtKazeiUriageKariuke15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKariuke15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKariuke15.Name = "txtKazeiUriageKariuke15"
        Me.txtKazeiUriageKariuke15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Archive, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AddLine, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKariuke15.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiUriageKariuke15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKariuke15.TabIndex = 27
        Me.txtKazeiUriageKariuke15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKariuke15.Value = Nothing
        '
        'lblKazeiUriageKariuke15
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKariuke15.Appearance = Appearance2
        Me.lblKazeiUriageKariuke15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKariuke15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKariuke15.Location = New System.Drawing.Point(6, 9)
        Me.lblKazeiUriageKariuke15.Name = "lblKazeiUriageKariuke15"
        Me.lblKazeiUriageKariuke15.Size = New System.Drawing.Size(163, 16)
        Me.lblKazeiUriageKariuke15.TabIndex = 537
        Me.lblKazeiUriageKariuke15.Text = "８％分の仮受消費税等"
        '
        'lblKazeiUriageKingaku14x1
        '
        Me.lblKazeiUriageKingaku14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku14x1.Location = New System.Drawing.Point(75, 631)
        Me.lblKazeiUriageKingaku14x1.Name = "lblKazeiUriageKingaku14x1"
        Me.lblKazeiUriageKingaku14x1.Size = New System.Drawing.Size(130, 16)
        Me.lblKazeiUriageKingaku14x1.TabIndex = 1790
        Me.lblKazeiUriageKingaku14x1.Text = "（⑬Ｂ欄の金額）"
        '
        'lblKazeiUriageKingaku15x3
        '
        Me.lblKazeiUriageKingaku15x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku15x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku15x3.Location = New System.Drawing.Point(585, 760)
        Me.lblKazeiUriageKingaku15x3.Name = "lblKazeiUriageKingaku15x3"
        Me.lblKazeiUriageKingaku15x3.Size = New System.Drawing.Size(166, 16)
        Me.lblKazeiUriageKingaku15x3.TabIndex = 1789
        Me.lblKazeiUriageKingaku15x3.Text = "（１円未満の端数切捨て）"
        '
        'pnlKazeiUriageKariuke14
        '
        Me.pnlKazeiUriageKariuke14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiUriageKariuke14.Controls.Add(Me.txtKazeiUriageKariuke14)
        Me.pnlKazeiUriageKariuke14.Controls.Add(Me.lblKazeiUriageKariuke14)
        Me.pnlKazeiUriageKariuke14.Location = New System.Drawing.Point(223, 631)
        Me.pnlKazeiUriageKariuke14.Name = "pnlKazeiUriageKariuke14"
        Me.pnlKazeiUriageKariuke14.Size = New System.Drawing.Size(336, 32)
        Me.pnlKazeiUriageKariuke14.TabIndex = 24
        '
        'txtKazeiUriageKariuke14
        '
        Me.txtKazeiUriageKariuke14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKariuke14.ClearAction = GrapeCity.Win.Input.ClearAction.ResetNull
        Me.txtKazeiUriageKariuke14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKariuke14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKariuke14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke14.Location = New System.Drawing.Point(175, 3)
        Me.txtKazeiUriageKariuke14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKariuke14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKariuke14.Name = "txtKazeiUriageKariuke14"
        Me.txtKazeiUriageKariuke14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Archive, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.AddLine, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKariuke14.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiUriageKariuke14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inline, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKariuke14.TabIndex = 24
        Me.txtKazeiUriageKariuke14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKariuke14.Value = Nothing
        '
        'lblKazeiUriageKariuke14
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKariuke14.Appearance = Appearance3
        Me.lblKazeiUriageKariuke14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKariuke14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKariuke14.Location = New System.Drawing.Point(6, 9)
        Me.lblKazeiUriageKariuke14.Name = "lblKazeiUriageKariuke14"
        Me.lblKazeiUriageKariuke14.Size = New System.Drawing.Size(163, 16)
        Me.lblKazeiUriageKariuke14.TabIndex = 0
        Me.lblKazeiUriageKariuke14.Text = "５％分の仮受消費税等"
        '
        'lblKazeiUriageKingaku14x3
        '
        Me.lblKazeiUriageKingaku14x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku14x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku14x3.Location = New System.Drawing.Point(585, 631)
        Me.lblKazeiUriageKingaku14x3.Name = "lblKazeiUriageKingaku14x3"
        Me.lblKazeiUriageKingaku14x3.Size = New System.Drawing.Size(166, 16)
        Me.lblKazeiUriageKingaku14x3.TabIndex = 1789
        Me.lblKazeiUriageKingaku14x3.Text = "（１円未満の端数切捨て）"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(1, 627)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1064, 1)
        Me.JalnorexLine38.TabIndex = 63
        Me.JalnorexLine38.TabStop = False
        '
        'lineY10
        '
        Me.lineY10.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.lineY10.Location = New System.Drawing.Point(73, 498)
        Me.lineY10.Name = "lineY10"
        Me.lineY10.Size = New System.Drawing.Size(992, 1)
        Me.lineY10.TabIndex = 1778
        Me.lineY10.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(1, 64)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1064, 2)
        Me.JalnorexLine32.TabIndex = 1786
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(743, 25)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(322, 1)
        Me.JalnorexLine14.TabIndex = 1784
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(743, 25)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 602)
        Me.JalnorexLine7.TabIndex = 53
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(904, 26)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 602)
        Me.JalnorexLine8.TabIndex = 54
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal4
        Me.JalnorexLine34.Location = New System.Drawing.Point(903, 455)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(160, 43)
        Me.JalnorexLine34.TabIndex = 1785
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal4
        Me.JalnorexLine28.Location = New System.Drawing.Point(904, 326)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(160, 43)
        Me.JalnorexLine28.TabIndex = 1785
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal4
        Me.JalnorexLine20.Location = New System.Drawing.Point(905, 197)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(160, 43)
        Me.JalnorexLine20.TabIndex = 1785
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal4
        Me.JalnorexLine33.Location = New System.Drawing.Point(743, 455)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(163, 43)
        Me.JalnorexLine33.TabIndex = 1785
    End Sub

#End Region
End Class
