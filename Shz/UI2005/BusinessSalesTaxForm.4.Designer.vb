Partial Class frmShz10PerT05x02x
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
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
        '
        'lblKingaku12x2
        '
        Me.lblKingaku12x2.Name = "lblKingaku12x2"
        Me.lblKingaku12x2.Size = New System.Drawing.Size(324, 21)
        Me.lblKingaku12x2.TabIndex = 1895
        Me.lblKingaku12x2.Text = "対価の額の合計額(税抜き)"
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine65.Location = New System.Drawing.Point(365, 1)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 168)
        Me.JalnorexLine65.TabIndex = 1884
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine66.Location = New System.Drawing.Point(40, 83)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(898, 1)
        Me.JalnorexLine66.TabIndex = 1886
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine67.Location = New System.Drawing.Point(40, -1)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(1, 207)
        Me.JalnorexLine67.TabIndex = 1884
        Me.JalnorexLine67.TabStop = False
        '
        'lblZenjigyo
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblZenjigyo.Appearance = Appearance1
        Me.lblZenjigyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenjigyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblZenjigyo.Location = New System.Drawing.Point(4, 2)
        Me.lblZenjigyo.Name = "lblZenjigyo"
        Me.lblZenjigyo.Size = New System.Drawing.Size(33, 164)
        Me.lblZenjigyo.TabIndex = 1884
        Me.lblZenjigyo.Text = "全事業に係る課税取引"
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine68.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine68.LineWidth = 2
        Me.JalnorexLine68.Location = New System.Drawing.Point(922, 2)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(2, 164)
        Me.JalnorexLine68.TabIndex = 3
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine69.LineWidth = 2
        Me.JalnorexLine69.Location = New System.Drawing.Point(2, 166)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(922, 2)
        Me.JalnorexLine69.TabIndex = 19
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine70.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine70.LineWidth = 2
        Me.JalnorexLine70.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(922, 2)
        Me.JalnorexLine70.TabIndex = 1
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine71.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine71.LineWidth = 2
        Me.JalnorexLine71.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(2, 168)
        Me.JalnorexLine71.TabIndex = 0
        Me.JalnorexLine71.TabStop = False
        '
        'lblKingaku12x1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKingaku12x1.Appearance = Appearance3
        Me.lblKingaku12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku12x1.JustifyFull = True
        Me.lblKingaku12x1.Location = New System.Drawing.Point(41, 12)
        Me.lblKingaku12x1.Name = "lblKingaku12x1"
        Me.lblKingaku12x1.Size = New System.Drawing.Size(324, 21)
        Me.lblKingaku12x1.TabIndex = 1893
        Me.lblKingaku12x1.Text = "軽減対象資産の譲渡等(税率6.24％適用分)の"
        '
        'pnlInput3
        '
        Me.pnlInput3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3.Controls.Add(Me.txtKingaku11)
        Me.pnlInput3.Controls.Add(Me.txtKingaku10)
        Me.pnlInput3.Controls.Add(Me.lblKingaku10No)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine12)
        Me.pnlInput3.Controls.Add(Me.lblKingaku10Yen)
        Me.pnlInput3.Controls.Add(Me.lblKingaku11x1)
        Me.pnlInput3.Controls.Add(Me.lblKingaku11x2)
        Me.pnlInput3.Controls.Add(Me.lblKingaku10x1)
        Me.pnlInput3.Controls.Add(Me.lblKingaku11No)
        Me.pnlInput3.Controls.Add(Me.lblKingaku10x2)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine13)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine14)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine15)
        Me.pnlInput3.Controls.Add(Me.lblOroshiKouriIgai2)
        Me.pnlInput3.Controls.Add(Me.lblOroshiKouriIgai1)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine16)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine37)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine38)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine39)
        Me.pnlInput3.Location = New System.Drawing.Point(0, 902)
        Me.pnlInput3.Name = "pnlInput3"
        Me.pnlInput3.Size = New System.Drawing.Size(924, 168)
        Me.pnlInput3.TabIndex = 3
        '
        'txtKingaku11
        '
        Me.txtKingaku11.CalculateValue = CType(0D, Decimal)
        Me.txtKingaku11.ClearAction = GrapeCity.Win.Input.ClearAction.DataValue
        Me.txtKingaku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.End, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku11.Location = New System.Drawing.Point(578, 112)
        Me.txtKingaku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku11.Name = "txtKingaku11"
        Me.txtKingaku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtKingaku11.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.End, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku11.TabIndex = 29
        Me.txtKingaku11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku11.Value = Nothing
        '
        'txtKingaku10
        '
        Me.txtKingaku10.CalculateValue = CType(0D, Decimal)
        Me.txtKingaku10.ClearAction = GrapeCity.Win.Input.ClearAction.DataValue
        Me.txtKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.End, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku10.Location = New System.Drawing.Point(578, 30)
        Me.txtKingaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku10.Name = "txtKingaku10"
        Me.txtKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtKingaku10.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.End, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku10.TabIndex = 28
        Me.txtKingaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku10.Value = Nothing
        '
        'lblKingaku10No
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKingaku10No.Appearance = Appearance4
        Me.lblKingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku10No.Location = New System.Drawing.Point(367, 2)
        Me.lblKingaku10No.Name = "lblKingaku10No"
        Me.lblKingaku10No.Size = New System.Drawing.Size(20, 80)
        Me.lblKingaku10No.TabIndex = 1886
        Me.lblKingaku10No.Text = "⑩"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(388, 1)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 168)
        Me.JalnorexLine12.TabIndex = 1912
        Me.JalnorexLine12.TabStop = False
        '
        'lblKingaku10Yen
        '
        Me.lblKingaku10Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku10Yen.Location = New System.Drawing.Point(902, 5)
        Me.lblKingaku10Yen.Name = "lblKingaku10Yen"
        Me.lblKingaku10Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku10Yen.TabIndex = 1911
        Me.lblKingaku10Yen.Text = "円"
        '
        'lblKingaku11x1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKingaku11x1.Appearance = Appearance5
        Me.lblKingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku11x1.JustifyFull = True
        Me.lblKingaku11x1.Location = New System.Drawing.Point(41, 105)
        Me.lblKingaku11x1.Name = "lblKingaku11x1"
        Me.lblKingaku11x1.Size = New System.Drawing.Size(324, 15)
        Me.lblKingaku11x1.TabIndex = 1897
        Me.lblKingaku11x1.Text = "軽減対象資産の譲渡等以外の課税資産の譲渡等"
        '
        'lblKingaku11x2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKingaku11x2.Appearance = Appearance6
        Me.lblKingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku11x2.JustifyFull = True
        Me.lblKingaku11x2.Location = New System.Drawing.Point(41, 125)
        Me.lblKingaku11x2.Name = "lblKingaku11x2"
        Me.lblKingaku11x2.Size = New System.Drawing.Size(324, 15)
        Me.lblKingaku11x2.TabIndex = 1899
        Me.lblKingaku11x2.Text = "(税率7.8％適用分)の対価の額の合計額(税抜き)"
        '
        'lblKingaku10x1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKingaku10x1.Appearance = Appearance7
        Me.lblKingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku10x1.JustifyFull = True
        Me.lblKingaku10x1.Location = New System.Drawing.Point(41, 28)
        Me.lblKingaku10x1.Name = "lblKingaku10x1"
        Me.lblKingaku10x1.Size = New System.Drawing.Size(324, 15)
        Me.lblKingaku10x1.TabIndex = 1893
        Me.lblKingaku10x1.Text = "軽減対象資産の譲渡等(税率6.24％適用分)の"
        '
        'lblKingaku11No
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKingaku11No.Appearance = Appearance8
        Me.lblKingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku11No.Location = New System.Drawing.Point(367, 84)
        Me.lblKingaku11No.Name = "lblKingaku11No"
        Me.lblKingaku11No.Size = New System.Drawing.Size(20, 80)
        Me.lblKingaku11No.TabIndex = 1887
        Me.lblKingaku11No.Text = "⑪"
        '
        'lblKingaku10x2
        '
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKingaku10x2.Appearance = Appearance9
        Me.lblKingaku10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku10x2.Location = New System.Drawing.Point(41, 45)
        Me.lblKingaku10x2.Name = "lblKingaku10x2"
        Me.lblKingaku10x2.Size = New System.Drawing.Size(324, 15)
        Me.lblKingaku10x2.TabIndex = 1895
        Me.lblKingaku10x2.Text = "対価の額の合計額(税抜き)"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(365, 1)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 168)
        Me.JalnorexLine13.TabIndex = 1884
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(40, 83)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(898, 1)
        Me.JalnorexLine14.TabIndex = 1886
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(40, -1)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 207)
        Me.JalnorexLine15.TabIndex = 1884
        Me.JalnorexLine15.TabStop = False
        '
        'lblOroshiKouriIgai2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblOroshiKouriIgai2.Appearance = Appearance10
        Me.lblOroshiKouriIgai2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblOroshiKouriIgai2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblOroshiKouriIgai2.Location = New System.Drawing.Point(19, 2)
        Me.lblOroshiKouriIgai2.Name = "lblOroshiKouriIgai2"
        Me.lblOroshiKouriIgai2.Size = New System.Drawing.Size(20, 164)
        Me.lblOroshiKouriIgai2.TabIndex = 1885
        Me.lblOroshiKouriIgai2.Text = "の事業に係る課税取引"
        '
        'lblOroshiKouriIgai1
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblOroshiKouriIgai1.Appearance = Appearance11
        Me.lblOroshiKouriIgai1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblOroshiKouriIgai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblOroshiKouriIgai1.Location = New System.Drawing.Point(2, 2)
        Me.lblOroshiKouriIgai1.Name = "lblOroshiKouriIgai1"
        Me.lblOroshiKouriIgai1.Size = New System.Drawing.Size(20, 164)
        Me.lblOroshiKouriIgai1.TabIndex = 1884
        Me.lblOroshiKouriIgai1.Text = "卸売業及び小売業以外"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine16.LineWidth = 2
        Me.JalnorexLine16.Location = New System.Drawing.Point(922, 2)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(2, 164)
        Me.JalnorexLine16.TabIndex = 3
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine37.LineWidth = 2
        Me.JalnorexLine37.Location = New System.Drawing.Point(2, 166)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(922, 2)
        Me.JalnorexLine37.TabIndex = 19
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.LineWidth = 2
        Me.JalnorexLine38.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(922, 2)
        Me.JalnorexLine38.TabIndex = 1
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine39.LineWidth = 2
        Me.JalnorexLine39.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(2, 168)
        Me.JalnorexLine39.TabIndex = 0
        Me.JalnorexLine39.TabStop = False
        '
        'lblTitle5
        '
        Me.lblTitle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle5.JustifyFull = True
        Me.lblTitle5.Location = New System.Drawing.Point(310, 34)
        Me.lblTitle5.Name = "lblTitle5"
        Me.lblTitle5.Size = New System.Drawing.Size(209, 21)
        Me.lblTitle5.TabIndex = 876
        Me.lblTitle5.Text = "使用する課税期間用"
        '
        'lblTitle4
        '
        Me.lblTitle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle4.JustifyFull = True
        Me.lblTitle4.Location = New System.Drawing.Point(310, 17)
        Me.lblTitle4.Name = "lblTitle4"
        Me.lblTitle4.Size = New System.Drawing.Size(209, 21)
        Me.lblTitle4.TabIndex = 875
        Me.lblTitle4.Text = "小売等軽減仕入割合を"
        '
        'lblTitle2
        '
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle2.Location = New System.Drawing.Point(4, 27)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(292, 22)
        Me.lblTitle2.TabIndex = 873
        Me.lblTitle2.Text = "課税資産の譲渡等の対価の額の計算表"
        '
        'lblTitle1
        '
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(4, 5)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(137, 22)
        Me.lblTitle1.TabIndex = 872
        Me.lblTitle1.Text = "第５－(２)号様式"
        '
        'lblTitle3
        '
        Me.lblTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblTitle3.JustifyFull = True
        Me.lblTitle3.Location = New System.Drawing.Point(281, 24)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.Size = New System.Drawing.Size(264, 22)
        Me.lblTitle3.TabIndex = 874
        Me.lblTitle3.Text = "〔〕"
        '
        'lblUriageKbn
        '
        Me.lblUriageKbn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Top"
        Me.lblUriageKbn.Appearance = Appearance2
        Me.lblUriageKbn.BorderStyleOuter = CType(13, Infragistics.Win.UIElementBorderStyle)
        Me.lblUriageKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUriageKbn.Location = New System.Drawing.Point(729, 27)
        Me.lblUriageKbn.Name = "lblUriageKbn"
        Me.lblUriageKbn.Size = New System.Drawing.Size(94, 22)
        Me.lblUriageKbn.TabIndex = 877
        Me.lblUriageKbn.Text = "売上区分用"
        '
        'frmShz10PerT05x02x
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.lblUriageKbn)
        Me.Controls.Add(Me.lblTitle5)
        Me.Controls.Add(Me.lblTitle4)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.lblTitle3)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz10PerT05x02x"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.lblTitle3, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.lblTitle4, 0)
        Me.Controls.SetChildIndex(Me.lblTitle5, 0)
        Me.Controls.SetChildIndex(Me.lblUriageKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.txtKingaku12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput2.ResumeLayout(False)
        CType(Me.txtKazeiUriageRate6_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageRate6_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku9_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku9_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku8_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku8_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku7_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku7_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku1_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBase.ResumeLayout(False)
        Me.pnlInput1.ResumeLayout(False)
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput4.ResumeLayout(False)
        CType(Me.txtKingaku13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput3.ResumeLayout(False)
        CType(Me.txtKingaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
