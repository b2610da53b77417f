Partial Public Class frmShz10PerT05x01x
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''  Windows フォーム デザイナーで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.sunken
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(1105, 2)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(2, 204)
        Me.JalnorexLine12.TabIndex = 3
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.bas
        Me.JalnorexLine13.LineWidth = 2
        Me.JalnorexLine13.Location = New System.Drawing.Point(2, 206)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1105, 2)
        Me.JalnorexLine13.TabIndex = 19
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.bas
        Me.JalnorexLine15.LineWidth = 2
        Me.JalnorexLine15.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1105, 2)
        Me.JalnorexLine15.TabIndex = 1
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.sunken
        Me.JalnorexLine16.LineWidth = 2
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(2, 208)
        Me.JalnorexLine16.TabIndex = 0
        Me.JalnorexLine16.TabStop = False
        '
        'pnlInput3
        '
        Me.pnlInput3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3.Controls.Add(Me.txtKingaku9)
        Me.pnlInput3.Controls.Add(Me.txtKingaku8)
        Me.pnlInput3.Controls.Add(Me.lblKingaku8Yen)
        Me.pnlInput3.Controls.Add(Me.lblKingaku9x4)
        Me.pnlInput3.Controls.Add(Me.lblKingaku9x1)
        Me.pnlInput3.Controls.Add(Me.lblKingaku9x2)
        Me.pnlInput3.Controls.Add(Me.lblKingaku9x3)
        Me.pnlInput3.Controls.Add(Me.lblKingaku8x3)
        Me.pnlInput3.Controls.Add(Me.lblKingaku9No)
        Me.pnlInput3.Controls.Add(Me.lblKingaku8No)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine18)
        Me.pnlInput3.Controls.Add(Me.lblKingaku8x1)
        Me.pnlInput3.Controls.Add(Me.lblKanouJigyo2)
        Me.pnlInput3.Controls.Add(Me.lblKanouJigyo1)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine20)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine21)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine22)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine23)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine24)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine25)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine26)
        Me.pnlInput3.Controls.Add(Me.lblKingaku8x2)
        Me.pnlInput3.Location = New System.Drawing.Point(1, 801)
        Me.pnlInput3.Name = "pnlInput3"
        Me.pnlInput3.Size = New System.Drawing.Size(1107, 208)
        Me.pnlInput3.TabIndex = 3
        '
        'txtKingaku9
        '
        Me.txtKingaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku9.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKingaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku9.Location = New System.Drawing.Point(498, 144)
        Me.txtKingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku9.Name = "txtKingaku9"
        Me.txtKingaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku9.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku9.TabIndex = 35
        Me.txtKingaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku9.Value = Nothing
        '
        'txtKingaku8
        '
        Me.txtKingaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku8.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku8.Location = New System.Drawing.Point(498, 41)
        Me.txtKingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku8.Name = "txtKingaku8"
        Me.txtKingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku8.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku8.TabIndex = 34
        Me.txtKingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku8.Value = Nothing
        '
        'lblKingaku8Yen
        '
        Me.lblKingaku8Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku8Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku8Yen.Location = New System.Drawing.Point(1084, 6)
        Me.lblKingaku8Yen.Name = "lblKingaku8Yen"
        Me.lblKingaku8Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku8Yen.TabIndex = 1910
        Me.lblKingaku8Yen.Text = "円"
        '
        'lblKingaku9x4
        '
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblKingaku9x4.Appearance = Appearance66
        Me.lblKingaku9x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku9x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku9x4.JustifyFull = True
        Me.lblKingaku9x4.Location = New System.Drawing.Point(41, 174)
        Me.lblKingaku9x4.Name = "lblKingaku9x4"
        Me.lblKingaku9x4.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku9x4.TabIndex = 1892
        Me.lblKingaku9x4.Text = "の合計額(税抜き)　(※3)"
        '
        'lblKingaku9x1
        '
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblKingaku9x1.Appearance = Appearance67
        Me.lblKingaku9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku9x1.JustifyFull = True
        Me.lblKingaku9x1.Location = New System.Drawing.Point(41, 121)
        Me.lblKingaku9x1.Name = "lblKingaku9x1"
        Me.lblKingaku9x1.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku9x1.TabIndex = 1889
        Me.lblKingaku9x1.Text = "軽減対象資産の譲渡等以外の"
        '
        'lblKingaku9x2
        '
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblKingaku9x2.Appearance = Appearance68
        Me.lblKingaku9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku9x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku9x2.JustifyFull = True
        Me.lblKingaku9x2.Location = New System.Drawing.Point(41, 139)
        Me.lblKingaku9x2.Name = "lblKingaku9x2"
        Me.lblKingaku9x2.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku9x2.TabIndex = 1890
        Me.lblKingaku9x2.Text = "課税資産の譲渡等"
        '
        'lblKingaku9x3
        '
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblKingaku9x3.Appearance = Appearance69
        Me.lblKingaku9x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku9x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku9x3.JustifyFull = True
        Me.lblKingaku9x3.Location = New System.Drawing.Point(41, 157)
        Me.lblKingaku9x3.Name = "lblKingaku9x3"
        Me.lblKingaku9x3.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku9x3.TabIndex = 1891
        Me.lblKingaku9x3.Text = "(税率7.8％適用分)の対価の額"
        '
        'lblKingaku8x3
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Top"
        Me.lblKingaku8x3.Appearance = Appearance70
        Me.lblKingaku8x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku8x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku8x3.JustifyFull = True
        Me.lblKingaku8x3.Location = New System.Drawing.Point(41, 63)
        Me.lblKingaku8x3.Name = "lblKingaku8x3"
        Me.lblKingaku8x3.Size = New System.Drawing.Size(192, 25)
        Me.lblKingaku8x3.TabIndex = 1888
        Me.lblKingaku8x3.Text = "の合計額(税抜き)　(※2)"
        '
        'lblKingaku9No
        '
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblKingaku9No.Appearance = Appearance71
        Me.lblKingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku9No.Location = New System.Drawing.Point(235, 106)
        Me.lblKingaku9No.Name = "lblKingaku9No"
        Me.lblKingaku9No.Size = New System.Drawing.Size(20, 100)
        Me.lblKingaku9No.TabIndex = 1885
        Me.lblKingaku9No.Text = "⑨"
        '
        'lblKingaku8No
        '
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblKingaku8No.Appearance = Appearance72
        Me.lblKingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku8No.Location = New System.Drawing.Point(235, 2)
        Me.lblKingaku8No.Name = "lblKingaku8No"
        Me.lblKingaku8No.Size = New System.Drawing.Size(20, 103)
        Me.lblKingaku8No.TabIndex = 1884
        Me.lblKingaku8No.Text = "⑧"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.sunken
        Me.JalnorexLine18.Location = New System.Drawing.Point(256, 0)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 208)
        Me.JalnorexLine18.TabIndex = 1882
        Me.JalnorexLine18.TabStop = False
        '
        'lblKingaku8x1
        '
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Bottom"
        Me.lblKingaku8x1.Appearance = Appearance73
        Me.lblKingaku8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku8x1.JustifyFull = True
        Me.lblKingaku8x1.Location = New System.Drawing.Point(41, 17)
        Me.lblKingaku8x1.Name = "lblKingaku8x1"
        Me.lblKingaku8x1.Size = New System.Drawing.Size(192, 25)
        Me.lblKingaku8x1.TabIndex = 54
        Me.lblKingaku8x1.Text = "軽減対象資産の譲渡等"
        '
        'lblKanouJigyo2
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblKanouJigyo2.Appearance = Appearance74
        Me.lblKanouJigyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKanouJigyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKanouJigyo2.Location = New System.Drawing.Point(19, 2)
        Me.lblKanouJigyo2.Name = "lblKanouJigyo2"
        Me.lblKanouJigyo2.Size = New System.Drawing.Size(20, 188)
        Me.lblKanouJigyo2.TabIndex = 1881
        Me.lblKanouJigyo2.Text = "における課税資産の譲渡等"
        '
        'lblKanouJigyo1
        '
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblKanouJigyo1.Appearance = Appearance75
        Me.lblKanouJigyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKanouJigyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKanouJigyo1.Location = New System.Drawing.Point(2, 2)
        Me.lblKanouJigyo1.Name = "lblKanouJigyo1"
        Me.lblKanouJigyo1.Size = New System.Drawing.Size(20, 204)
        Me.lblKanouJigyo1.TabIndex = 1880
        Me.lblKanouJigyo1.Text = "税率ごとの区分が可能な事業"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.sunken
        Me.JalnorexLine20.Location = New System.Drawing.Point(233, -2)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 208)
        Me.JalnorexLine20.TabIndex = 53
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.sunken
        Me.JalnorexLine21.Location = New System.Drawing.Point(40, 1)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 207)
        Me.JalnorexLine21.TabIndex = 51
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.bas
        Me.JalnorexLine22.Location = New System.Drawing.Point(40, 105)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1065, 1)
        Me.JalnorexLine22.TabIndex = 9
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.sunken
        Me.JalnorexLine23.LineWidth = 2
        Me.JalnorexLine23.Location = New System.Drawing.Point(1105, 2)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(2, 204)
        Me.JalnorexLine23.TabIndex = 3
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.bas
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(2, 206)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1105, 2)
        Me.JalnorexLine24.TabIndex = 17
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.bas
        Me.JalnorexLine25.LineWidth = 2
        Me.JalnorexLine25.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1105, 2)
        Me.JalnorexLine25.TabIndex = 1
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.sunken
        Me.JalnorexLine26.LineWidth = 2
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(2, 208)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        '
        'lblKingaku8x2
        '
        Appearance76.TextHAlignAsString = "Center"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblKingaku8x2.Appearance = Appearance76
        Me.lblKingaku8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku8x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku8x2.JustifyFull = True
        Me.lblKingaku8x2.Location = New System.Drawing.Point(41, 40)
        Me.lblKingaku8x2.Name = "lblKingaku8x2"
        Me.lblKingaku8x2.Size = New System.Drawing.Size(192, 25)
        Me.lblKingaku8x2.TabIndex = 1887
        Me.lblKingaku8x2.Text = "(税率6.24％適用分)の対価の額"
        '
        'pnlInput2
        '
        Me.pnlInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput2.Controls.Add(Me.txtKazeiUriageRate5_3)
        Me.pnlInput2.Controls.Add(Me.txtKazeiUriageRate5_2)
        Me.pnlInput2.Controls.Add(Me.txtKazeiUriageRate5_1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku6_4Yen)
        Me.pnlInput2.Controls.Add(Me.lblKingaku3_3Yen)
        Me.pnlInput2.Controls.Add(Me.lblKingaku3_2Yen)
        Me.pnlInput2.Controls.Add(Me.lblKingaku3_1Yen)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate5_3x2)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate5_2x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku1_3Yen)
        Me.pnlInput2.Controls.Add(Me.lblKingaku1_2Yen)
        Me.pnlInput2.Controls.Add(Me.txtKingaku4_3)
        Me.pnlInput2.Controls.Add(Me.txtKingaku3_3)
        Me.pnlInput2.Controls.Add(Me.txtKingaku1_3)
        Me.pnlInput2.Controls.Add(Me.txtKingaku4_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku3_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku1_2)
        Me.pnlInput2.Controls.Add(Me.txtJigyoName3)
        Me.pnlInput2.Controls.Add(Me.lblJigyoName3)
        Me.pnlInput2.Controls.Add(Me.txtJigyoName2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoName2)
        Me.pnlInput2.Controls.Add(Me.txtToEigyoDate3)
        Me.pnlInput2.Controls.Add(Me.txtFromEigyoDate3)
        Me.pnlInput2.Controls.Add(Me.lblEigyoDate3x1)
        Me.pnlInput2.Controls.Add(Me.txtToEigyoDate2)
        Me.pnlInput2.Controls.Add(Me.txtFromEigyoDate2)
        Me.pnlInput2.Controls.Add(Me.lblEigyoDate2x1)
        Me.pnlInput2.Controls.Add(Me.txtToEigyoDate1)
        Me.pnlInput2.Controls.Add(Me.txtFromEigyoDate1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoName1)
        Me.pnlInput2.Controls.Add(Me.lblCaution1x1)
        Me.pnlInput2.Controls.Add(Me.lblCaution1x2)
        Me.pnlInput2.Controls.Add(Me.lblCaution1x3)
        Me.pnlInput2.Controls.Add(Me.txtKingaku4_1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku3_1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku6)
        Me.pnlInput2.Controls.Add(Me.txtKingaku7_3)
        Me.pnlInput2.Controls.Add(Me.txtKingaku7_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku7_1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku6_3)
        Me.pnlInput2.Controls.Add(Me.txtKingaku6_2)
        Me.pnlInput2.Controls.Add(Me.lblKonnanJigyo)
        Me.pnlInput2.Controls.Add(Me.txtKingaku6_1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku1_1)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate5x2)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate5x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku4x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku4x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku4x3)
        Me.pnlInput2.Controls.Add(Me.lblKingaku3x3)
        Me.pnlInput2.Controls.Add(Me.lblKingaku3x1)
        Me.pnlInput2.Controls.Add(Me.lblEigyoDate2)
        Me.pnlInput2.Controls.Add(Me.lblEigyoDate1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku1x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku1x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku7x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku6x4)
        Me.pnlInput2.Controls.Add(Me.lblKingaku6x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine19)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine42)
        Me.pnlInput2.Controls.Add(Me.lblKingaku6_3Yen)
        Me.pnlInput2.Controls.Add(Me.lblKingaku6_2Yen)
        Me.pnlInput2.Controls.Add(Me.lblKingaku6_1Yen)
        Me.pnlInput2.Controls.Add(Me.txtKingaku7)
        Me.pnlInput2.Controls.Add(Me.lblKingaku7No)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate5No)
        Me.pnlInput2.Controls.Add(Me.lblKingaku1No)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine36)
        Me.pnlInput2.Controls.Add(Me.lblTotal)
        Me.pnlInput2.Controls.Add(Me.lblJigyokbnCalc)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine27)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine107)
        Me.pnlInput2.Controls.Add(Me.lblKingaku1_1Yen)
        Me.pnlInput2.Controls.Add(Me.lblKingaku4No)
        Me.pnlInput2.Controls.Add(Me.lblKingaku3No)
        Me.pnlInput2.Controls.Add(Me.lblEigyoDateNo)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine34)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine35)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine41)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine43)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine44)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine45)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine46)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine47)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine48)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine49)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine50)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine51)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine52)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine53)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine54)
        Me.pnlInput2.Controls.Add(Me.lblEigyoDate1x2)
        Me.pnlInput2.Controls.Add(Me.lblEigyoDate1x3)
        Me.pnlInput2.Controls.Add(Me.lblEigyoDate1x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku6x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku6x3)
        Me.pnlInput2.Controls.Add(Me.lblKingaku7x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku7x3)
        Me.pnlInput2.Controls.Add(Me.lblKingaku7x4)
        Me.pnlInput2.Controls.Add(Me.lblKingaku7x5)
        Me.pnlInput2.Controls.Add(Me.lblKingaku3x2)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate5_1x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoName1)
        Me.pnlInput2.Controls.Add(Me.lblEigyoDate2x2)
        Me.pnlInput2.Controls.Add(Me.lblEigyoDate2x3)
        Me.pnlInput2.Controls.Add(Me.lblEigyoDate3x2)
        Me.pnlInput2.Controls.Add(Me.lblEigyoDate3x3)
        Me.pnlInput2.Controls.Add(Me.lblKingaku6No)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate5_3x1)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate5_2x1)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate5_1x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine55)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine7)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine8)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine9)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine10)
        Me.pnlInput2.Location = New System.Drawing.Point(1, 71)
        Me.pnlInput2.Name = "pnlInput2"
        Me.pnlInput2.Size = New System.Drawing.Size(1107, 700)
        Me.pnlInput2.TabIndex = 2
        '
        'txtKazeiUriageRate5_3
        '
        Me.txtKazeiUriageRate5_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageRate5_3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate5_3.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKazeiUriageRate5_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageRate5_3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate5_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageRate5_3.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageRate5_3.Location = New System.Drawing.Point(768, 403)
        Me.txtKazeiUriageRate5_3.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.txtKazeiUriageRate5_3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate5_3.Name = "txtKazeiUriageRate5_3"
        Me.txtKazeiUriageRate5_3.ReadOnly = True
        Me.txtKazeiUriageRate5_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageRate5_3.Size = New System.Drawing.Size(50, 25)
        Me.txtKazeiUriageRate5_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate5_3.TabIndex = 29
        Me.txtKazeiUriageRate5_3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKazeiUriageRate5_3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageRate5_3.Value = Nothing
        '
        'txtKazeiUriageRate5_2
        '
        Me.txtKazeiUriageRate5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageRate5_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate5_2.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKazeiUriageRate5_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageRate5_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageRate5_2.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageRate5_2.Location = New System.Drawing.Point(551, 403)
        Me.txtKazeiUriageRate5_2.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.txtKazeiUriageRate5_2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate5_2.Name = "txtKazeiUriageRate5_2"
        Me.txtKazeiUriageRate5_2.ReadOnly = True
        Me.txtKazeiUriageRate5_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageRate5_2.Size = New System.Drawing.Size(50, 25)
        Me.txtKazeiUriageRate5_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate5_2.TabIndex = 20
        Me.txtKazeiUriageRate5_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKazeiUriageRate5_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageRate5_2.Value = Nothing
        '
        'txtKazeiUriageRate5_1
        '
        Me.txtKazeiUriageRate5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageRate5_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate5_1.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtKazeiUriageRate5_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageRate5_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    End Sub

End Class
