Imports Framework.UI.ServiceGateway
Imports Framework.Data
Imports Infragistics.Win.UltraWinEditors
Imports Framework.Data.DB.TransactionManager
Imports Framework.Library

Partial Public Class frmShzVR060KazeiUriage
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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

        'JalnorexLine268
        '
        Me.JalnorexLine268.Name = "JalnorexLine268"
        Me.JalnorexLine268.Size = New System.Drawing.Size(846, 2)
        Me.JalnorexLine268.TabIndex = 1878
        Me.JalnorexLine268.TabStop = False
        '
        'JalnorexLine320
        '
        Me.JalnorexLine320.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine320.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DotLine
        Me.JalnorexLine320.LineWidth = 2
        Me.JalnorexLine320.Location = New System.Drawing.Point(0, 173)
        Me.JalnorexLine320.Name = "JalnorexLine320"
        Me.JalnorexLine320.Size = New System.Drawing.Size(846, 2)
        Me.JalnorexLine320.TabIndex = 38
        Me.JalnorexLine320.TabStop = False
        '
        'txtKazeiUriageKingaku9F
        '
        Me.txtKazeiUriageKingaku9F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku9F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriageKingaku9F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku9F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9F.Location = New System.Drawing.Point(705, 141)
        Me.txtKazeiUriageKingaku9F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku9F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku9F.Name = "txtKazeiUriageKingaku9F"
        Me.txtKazeiUriageKingaku9F.ReadOnly = True
        Me.txtKazeiUriageKingaku9F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku9F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku9F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9F.TabIndex = 36
        Me.txtKazeiUriageKingaku9F.TabStop = False
        Me.txtKazeiUriageKingaku9F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku9F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiUriageKingaku9No
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku9No.Appearance = Appearance1
        Me.lblKazeiUriageKingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku9No.Location = New System.Drawing.Point(396, 137)
        Me.lblKazeiUriageKingaku9No.Name = "lblKazeiUriageKingaku9No"
        Me.lblKazeiUriageKingaku9No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku9No.TabIndex = 11
        Me.lblKazeiUriageKingaku9No.Text = "⑨"
        '
        'lblKazeiUriageKingaku7No
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku7No.Appearance = Appearance2
        Me.lblKazeiUriageKingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku7No.Location = New System.Drawing.Point(396, 55)
        Me.lblKazeiUriageKingaku7No.Name = "lblKazeiUriageKingaku7No"
        Me.lblKazeiUriageKingaku7No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku7No.TabIndex = 25
        Me.lblKazeiUriageKingaku7No.Text = "⑦"
        '
        'lblHeaderGyomu4
        '
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHeaderGyomu4.Appearance = Appearance3
        Me.lblHeaderGyomu4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderGyomu4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderGyomu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderGyomu4.Location = New System.Drawing.Point(5, 1)
        Me.lblHeaderGyomu4.Name = "lblHeaderGyomu4"
        Me.lblHeaderGyomu4.Size = New System.Drawing.Size(341, 52)
        Me.lblHeaderGyomu4.TabIndex = 1939
        Me.lblHeaderGyomu4.Text = "(4)業務用資産の譲渡所得に係る課税売上高"
        '
        'lblKazeiUriageKingaku8No
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku8No.Appearance = Appearance4
        Me.lblKazeiUriageKingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku8No.Location = New System.Drawing.Point(396, 96)
        Me.lblKazeiUriageKingaku8No.Name = "lblKazeiUriageKingaku8No"
        Me.lblKazeiUriageKingaku8No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku8No.TabIndex = 33
        Me.lblKazeiUriageKingaku8No.Text = "⑧"
        '
        'txtKazeiUriageKingaku7
        '
        Me.txtKazeiUriageKingaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku7.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriageKingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku7.Location = New System.Drawing.Point(418, 59)
        Me.txtKazeiUriageKingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku7.Name = "txtKazeiUriageKingaku7"
        Me.txtKazeiUriageKingaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku7.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7.TabIndex = 25
        Me.txtKazeiUriageKingaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku7.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku8
        '
        Me.txtKazeiUriageKingaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku8.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriageKingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku8.Location = New System.Drawing.Point(418, 100)
        Me.txtKazeiUriageKingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku8.Name = "txtKazeiUriageKingaku8"
        Me.txtKazeiUriageKingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku8.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8.TabIndex = 29
        Me.txtKazeiUriageKingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku8.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku9
        '
        Me.txtKazeiUriageKingaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku9.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriageKingaku9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9.Location = New System.Drawing.Point(418, 141)
        Me.txtKazeiUriageKingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku9.Name = "txtKazeiUriageKingaku9"
        Me.txtKazeiUriageKingaku9.ReadOnly = True
        Me.txtKazeiUriageKingaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku9.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9.TabIndex = 33
        Me.txtKazeiUriageKingaku9.TabStop = False
        Me.txtKazeiUriageKingaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku9.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiUriageKingaku7
        '
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku7.Appearance = Appearance5
        Me.lblKazeiUriageKingaku7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku7.Location = New System.Drawing.Point(17, 51)
        Me.lblKazeiUriageKingaku7.Name = "lblKazeiUriageKingaku7"
        Me.lblKazeiUriageKingaku7.Size = New System.Drawing.Size(305, 42)
        Me.lblKazeiUriageKingaku7.TabIndex = 1780
        Me.lblKazeiUriageKingaku7.Text = "業務用固定資産等の譲渡収入金額"
        '
        'lblKazeiUriageKingaku8
        '
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku8.Appearance = Appearance6
        Me.lblKazeiUriageKingaku8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku8.Location = New System.Drawing.Point(17, 92)
        Me.lblKazeiUriageKingaku8.Name = "lblKazeiUriageKingaku8"
        Me.lblKazeiUriageKingaku8.Size = New System.Drawing.Size(305, 42)
        Me.lblKazeiUriageKingaku8.TabIndex = 1780
        Me.lblKazeiUriageKingaku8.Text = "⑦のうち、課税売上げにならないもの"
        '
        'lblKazeiUriageKingaku9
        '
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku9.Appearance = Appearance7
        Me.lblKazeiUriageKingaku9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku9.Location = New System.Drawing.Point(17, 133)
        Me.lblKazeiUriageKingaku9.Name = "lblKazeiUriageKingaku9"
        Me.lblKazeiUriageKingaku9.Size = New System.Drawing.Size(313, 41)
        Me.lblKazeiUriageKingaku9.TabIndex = 1780
        Me.lblKazeiUriageKingaku9.Text = "差引課税売上高（⑦－⑧）"
        '
        'lblHeaderKingaku4
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblHeaderKingaku4.Appearance = Appearance8
        Me.lblHeaderKingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingaku4.JustifyFull = True
        Me.lblHeaderKingaku4.JustifyPaddingLeft = 40
        Me.lblHeaderKingaku4.JustifyPaddingRight = 40
        Me.lblHeaderKingaku4.Location = New System.Drawing.Point(394, 0)
        Me.lblHeaderKingaku4.Name = "lblHeaderKingaku4"
        Me.lblHeaderKingaku4.Size = New System.Drawing.Size(165, 52)
        Me.lblHeaderKingaku4.TabIndex = 1913
        Me.lblHeaderKingaku4.Text = "金額"
        '
        'pnlInput6
        '
        Me.pnlInput6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput6.Controls.Add(Me.JalnorexLine40)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine160)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine46)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku12x3)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku12x2)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku12x1)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine43)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku11x3)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku11x2)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku11x1)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageZeikomi12)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageZeikomi11)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine57)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine53)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine36)
        Me.pnlInput6.Controls.Add(Me.lblHeaderJoto6)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine212)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku11No)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku12No)
        Me.pnlInput6.Controls.Add(Me.txtKazeiUriageKingaku12)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku11)
        Me.pnlInput6.Controls.Add(Me.txtKazeiUriageZeikomi12)
        Me.pnlInput6.Controls.Add(Me.pnlKazeiUriageKariuke11)
        Me.pnlInput6.Controls.Add(Me.pnlKazeiUriageKariuke12)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku12)
        Me.pnlInput6.Controls.Add(Me.txtKazeiUriageZeikomi11)
        Me.pnlInput6.Controls.Add(Me.txtKazeiUriageKingaku11)
        Me.pnlInput6.Location = New System.Drawing.Point(0, 668)
        Me.pnlInput6.Name = "pnlInput6"
        Me.pnlInput6.Size = New System.Drawing.Size(846, 345)
        Me.pnlInput6.TabIndex = 100
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DotLine
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(0, 40)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(845, 2)
        Me.JalnorexLine40.TabIndex = 1801
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine160
        '
        Me.JalnorexLine160.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine160.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DotLine
        Me.JalnorexLine160.LineWidth = 2
        Me.JalnorexLine160.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine160.Name = "JalnorexLine160"
        Me.JalnorexLine160.Size = New System.Drawing.Size(844, 2)
        Me.JalnorexLine160.TabIndex = 1878
        Me.JalnorexLine160.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightCorner
        Me.JalnorexLine46.LineWidth = 2
        Me.JalnorexLine46.Location = New System.Drawing.Point(844, 0)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(2, 343)
        Me.JalnorexLine46.TabIndex = 2014
        Me.JalnorexLine46.TabStop = False
        '
        'lblKazeiUriageKingaku12x3
        '
        Me.lblKazeiUriageKingaku12x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku12x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku12x3.Location = New System.Drawing.Point(12, 321)
        Me.lblKazeiUriageKingaku12x3.Name = "lblKazeiUriageKingaku12x3"
        Me.lblKazeiUriageKingaku12x3.Size = New System.Drawing.Size(243, 18)
        Me.lblKazeiUriageKingaku12x3.TabIndex = 2013
        Me.lblKazeiUriageKingaku12x3.Text = "を加算して計算します。"
        '
        'lblKazeiUriageKingaku12x2
        '
        Me.lblKazeiUriageKingaku12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku12x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku12x2.Location = New System.Drawing.Point(12, 304)
        Me.lblKazeiUriageKingaku12x2.Name = "lblKazeiUriageKingaku12x2"
        Me.lblKazeiUriageKingaku12x2.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiUriageKingaku12x2.TabIndex = 2011
        Me.lblKazeiUriageKingaku12x2.Text = "用分欄の金額に課税売上げに係る仮受消費税等の金額"
        '
        'lblKazeiUriageKingaku12x1
        '
        Me.lblKazeiUriageKingaku12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku12x1.Location = New System.Drawing.Point(12, 287)
        Me.lblKazeiUriageKingaku12x1.Name = "lblKazeiUriageKingaku12x1"
        Me.lblKazeiUriageKingaku12x1.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiUriageKingaku12x1.TabIndex = 2012
        Me.lblKazeiUriageKingaku12x1.Text = "　税抜経理方式によっている場合、⑩標準税率7.8%適"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DotLine
        Me.JalnorexLine43.Location = New System.Drawing.Point(0, 193)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(845, 1)
        Me.JalnorexLine43.TabIndex = 1801
        Me.JalnorexLine43.TabStop = False
        '
        'lblKazeiUriageKingaku11x3
        '
        Me.lblKazeiUriageKingaku11x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku11x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku11x3.Location = New System.Drawing.Point(8, 169)
        Me.lblKazeiUriageKingaku11x3.Name = "lblKazeiUriageKingaku11x3"
        Me.lblKazeiUriageKingaku11x3.Size = New System.Drawing.Size(243, 18)
        Me.lblKazeiUriageKingaku11x3.TabIndex = 2010
        Me.lblKazeiUriageKingaku11x3.Text = "額を加算して計算します。"
        '
        'lblKazeiUriageKingaku11x2
        '
        Me.lblKazeiUriageKingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku11x2.Location = New System.Drawing.Point(8, 152)
        Me.lblKazeiUriageKingaku11x2.Name = "lblKazeiUriageKingaku11x2"
        Me.lblKazeiUriageKingaku11x2.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiUriageKingaku11x2.TabIndex = 2008
        Me.lblKazeiUriageKingaku11x2.Text = "適用分欄の金額に課税売上げに係る仮受消費税等の金"
        '
        'lblKazeiUriageKingaku11x1
        '
        Me.lblKazeiUriageKingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku11x1.Location = New System.Drawing.Point(8, 135)
        Me.lblKazeiUriageKingaku11x1.Name = "lblKazeiUriageKingaku11x1"
        Me.lblKazeiUriageKingaku11x1.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiUriageKingaku11x1.TabIndex = 2009
        Me.lblKazeiUriageKingaku11x1.Text = "　税抜経理方式によっている場合、⑩軽減税率6.24%"
        '
        'lblKazeiUriageZeikomi12
        '
        Me.lblKazeiUriageZeikomi12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageZeikomi12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageZeikomi12.Location = New System.Drawing.Point(210, 249)
        Me.lblKazeiUriageZeikomi12.Name = "lblKazeiUriageZeikomi12"
        Me.lblKazeiUriageZeikomi12.Size = New System.Drawing.Size(136, 14)
        Me.lblKazeiUriageZeikomi12.TabIndex = 2006
        Me.lblKazeiUriageZeikomi12.Text = "円 Ｘ 100 / 110"
        '
        'lblKazeiUriageZeikomi11
        '
        Me.lblKazeiUriageZeikomi11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageZeikomi11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageZeikomi11.Location = New System.Drawing.Point(210, 96)
        Me.lblKazeiUriageZeikomi11.Name = "lblKazeiUriageZeikomi11"
        Me.lblKazeiUriageZeikomi11.Size = New System.Drawing.Size(136, 14)
        Me.lblKazeiUriageZeikomi11.TabIndex = 2005
        Me.lblKazeiUriageZeikomi11.Text = "円 Ｘ 100 / 108"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightCorner
        Me.JalnorexLine57.Location = New System.Drawing.Point(415, 40)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(1, 340)
        Me.JalnorexLine57.TabIndex = 2003
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightCorner
        Me.JalnorexLine53.LineWidth = 2
        Me.JalnorexLine53.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(2, 495)
        Me.JalnorexLine53.TabIndex = 2000
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightCorner
        Me.JalnorexLine36.Location = New System.Drawing.Point(394, 40)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 340)
        Me.JalnorexLine36.TabIndex = 1917
        Me.JalnorexLine36.TabStop = False
        '
        'lblHeaderJoto6
        '
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblHeaderJoto6.Appearance = Appearance9
        Me.lblHeaderJoto6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderJoto6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderJoto6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderJoto6.JustifyPaddingLeft = 50
        Me.lblHeaderJoto6.JustifyPaddingRight = 50
        Me.lblHeaderJoto6.Location = New System.Drawing.Point(5, 1)
        Me.lblHeaderJoto6.Name = "lblHeaderJoto6"
        Me.lblHeaderJoto6.Size = New System.Drawing.Size(376, 42)
        Me.lblHeaderJoto6.TabIndex = 1909
        Me.lblHeaderJoto6.Text = "(6)課税資産の譲渡等の対価の額の計算"
        '
        'JalnorexLine212
        '
        Me.JalnorexLine212.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine212.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DotLine
        Me.JalnorexLine212.LineWidth = 2
        Me.JalnorexLine212.Location = New System.Drawing.Point(0, 343)
        Me.JalnorexLine212.Name = "JalnorexLine212"
        Me.JalnorexLine212.Size = New System.Drawing.Size(846, 2)
        Me.JalnorexLine212.TabIndex = 38
        Me.JalnorexLine212.TabStop = False
        '
        'lblKazeiUriageKingaku11No
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku11No.Appearance = Appearance10
        Me.lblKazeiUriageKingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku11No.Location = New System.Drawing.Point(396, 42)
        Me.lblKazeiUriageKingaku11No.Name = "lblKazeiUriageKingaku11No"
        Me.lblKazeiUriageKingaku11No.Size = New System.Drawing.Size(18, 152)
        Me.lblKazeiUriageKingaku11No.TabIndex = 25
        Me.lblKazeiUriageKingaku11No.Text = "⑪"
        '
        'lblKazeiUriageKingaku12No
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku12No.Appearance = Appearance11
        Me.lblKazeiUriageKingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku12No.Location = New System.Drawing.Point(396, 194)
        Me.lblKazeiUriageKingaku12No.Name = "lblKazeiUriageKingaku12No"
        Me.lblKazeiUriageKingaku12No.Size = New System.Drawing.Size(18, 152)
        Me.lblKazeiUriageKingaku12No.TabIndex = 33
        Me.lblKazeiUriageKingaku12No.Text = "⑫"
        '
        'txtKazeiUriageKingaku12
        '
        Me.txtKazeiUriageKingaku12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku12.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriageKingaku12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku12.Location = New System.Drawing.Point(561, 257)
        Me.txtKazeiUriageKingaku12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku12.Name = "txtKazeiUriageKingaku12"
        Me.txtKazeiUriageKingaku12.ReadOnly = True
        Me.txtKazeiUriageKingaku12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku12.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku12.TabIndex = 49
        Me.txtKazeiUriageKingaku12.TabStop = False
        Me.txtKazeiUriageKingaku12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku12.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiUriageKingaku11
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku11.Appearance = Appearance12
        Me.lblKazeiUriageKingaku11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiUriageKingaku11.Location = New System.Drawing.Point(415, 48)
        Me.lblKazeiUriageKingaku11.Name = "lblKazeiUriageKingaku11"
        Me.lblKazeiUriageKingaku11.Size = New System.Drawing.Size(225, 32)
        Me.lblKazeiUriageKingaku11.TabIndex = 1789
        Me.lblKazeiUriageKingaku11.Text = "（１円未満の端数切捨て）"
    End Sub

End Class
