Partial Class frmShzVR030Fuhyo13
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
        Me.txtFhyo1_3Kingaku3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku3B.TabIndex = 12
        Me.txtFhyo1_3Kingaku3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku3B.Value = Nothing
        '
        'txtFhyo1_3Kingaku3A
        '
        Me.txtFhyo1_3Kingaku3A.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtFhyo1_3Kingaku3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku3A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_3Kingaku3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku3A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku3A.Location = New System.Drawing.Point(208, 170)
        Me.txtFhyo1_3Kingaku3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku3A.Name = "txtFhyo1_3Kingaku3A"
        Me.txtFhyo1_3Kingaku3A.ReadOnly = True
        Me.txtFhyo1_3Kingaku3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_3Kingaku3A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku3A.TabIndex = 11
        Me.txtFhyo1_3Kingaku3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku3A.Value = Nothing
        '
        'txtFhyo1_3Kingaku1_1C
        '
        Me.txtFhyo1_3Kingaku1_1C.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo1_3Kingaku1_1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku1_1C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_3Kingaku1_1C.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo1_3Kingaku1_1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1_1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1_1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku1_1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1_1C.Location = New System.Drawing.Point(638, 49)
        Me.txtFhyo1_3Kingaku1_1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku1_1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku1_1C.Name = "txtFhyo1_3Kingaku1_1C"
        Me.txtFhyo1_3Kingaku1_1C.ReadOnly = True
        Me.txtFhyo1_3Kingaku1_1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_3Kingaku1_1C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku1_1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1_1C.TabIndex = 5
        Me.txtFhyo1_3Kingaku1_1C.TabStop = False
        Me.txtFhyo1_3Kingaku1_1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku1_1C.Value = Nothing
        '
        'txtFhyo1_3Kingaku1C
        '
        Me.txtFhyo1_3Kingaku1C.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo1_3Kingaku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku1C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_3Kingaku1C.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo1_3Kingaku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1C.Location = New System.Drawing.Point(638, 10)
        Me.txtFhyo1_3Kingaku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku1C.Name = "txtFhyo1_3Kingaku1C"
        Me.txtFhyo1_3Kingaku1C.ReadOnly = True
        Me.txtFhyo1_3Kingaku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_3Kingaku1C.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1_3Kingaku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1C.TabIndex = 2
        Me.txtFhyo1_3Kingaku1C.TabStop = False
        Me.txtFhyo1_3Kingaku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku1C.Value = Nothing
        '
        'lblFhyo1_3Kingaku13
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku13.Appearance = Appearance1
        Me.lblFhyo1_3Kingaku13.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku13.JustifyFull = True
        Me.lblFhyo1_3Kingaku13.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku13.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku13.Location = New System.Drawing.Point(48, 654)
        Me.lblFhyo1_3Kingaku13.Name = "lblFhyo1_3Kingaku13"
        Me.lblFhyo1_3Kingaku13.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo1_3Kingaku13.TabIndex = 125
        Me.lblFhyo1_3Kingaku13.Text = "納税額"
        '
        'lblFhyo1_3Kingaku12
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku12.Appearance = Appearance2
        Me.lblFhyo1_3Kingaku12.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku12.JustifyFull = True
        Me.lblFhyo1_3Kingaku12.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku12.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku12.Location = New System.Drawing.Point(48, 613)
        Me.lblFhyo1_3Kingaku12.Name = "lblFhyo1_3Kingaku12"
        Me.lblFhyo1_3Kingaku12.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo1_3Kingaku12.TabIndex = 124
        Me.lblFhyo1_3Kingaku12.Text = "還付額"
        '
        'lblJotoWarigaku
        '
        Me.lblJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJotoWarigaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJotoWarigaku.IsVertical = True
        Me.lblJotoWarigaku.Location = New System.Drawing.Point(13, 613)
        Me.lblJotoWarigaku.Name = "lblJotoWarigaku"
        Me.lblJotoWarigaku.Size = New System.Drawing.Size(18, 80)
        Me.lblJotoWarigaku.TabIndex = 123
        Me.lblJotoWarigaku.TabStop = False
        Me.lblJotoWarigaku.Text = "譲渡割額"
        Me.lblJotoWarigaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(47, 612)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine26.TabIndex = 120
        Me.JalnorexLine26.TabStop = False
        '
        'lblFhyo1_3Kingaku13No
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku13No.Appearance = Appearance3
        Me.lblFhyo1_3Kingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku13No.Location = New System.Drawing.Point(158, 655)
        Me.lblFhyo1_3Kingaku13No.Name = "lblFhyo1_3Kingaku13No"
        Me.lblFhyo1_3Kingaku13No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_3Kingaku13No.TabIndex = 119
        Me.lblFhyo1_3Kingaku13No.Text = "⑬"
        '
        'lblFhyo1_3Kingaku12No
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku12No.Appearance = Appearance4
        Me.lblFhyo1_3Kingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku12No.Location = New System.Drawing.Point(158, 614)
        Me.lblFhyo1_3Kingaku12No.Name = "lblFhyo1_3Kingaku12No"
        Me.lblFhyo1_3Kingaku12No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_3Kingaku12No.TabIndex = 114
        Me.lblFhyo1_3Kingaku12No.Text = "⑫"
        '
        'lblFhyo1_3Kingaku11
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku11.Appearance = Appearance5
        Me.lblFhyo1_3Kingaku11.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku11.JustifyFull = True
        Me.lblFhyo1_3Kingaku11.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku11.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku11.Location = New System.Drawing.Point(48, 573)
        Me.lblFhyo1_3Kingaku11.Name = "lblFhyo1_3Kingaku11"
        Me.lblFhyo1_3Kingaku11.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo1_3Kingaku11.TabIndex = 113
        Me.lblFhyo1_3Kingaku11.Text = "差引税額"
        '
        'lblFhyo1_3Kingaku11No
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku11No.Appearance = Appearance6
        Me.lblFhyo1_3Kingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku11No.Location = New System.Drawing.Point(158, 573)
        Me.lblFhyo1_3Kingaku11No.Name = "lblFhyo1_3Kingaku11No"
        Me.lblFhyo1_3Kingaku11No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_3Kingaku11No.TabIndex = 112
        Me.lblFhyo1_3Kingaku11No.Text = "⑪"
        '
        'lblFhyo1_3Kingaku10x2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Top"
        Me.lblFhyo1_3Kingaku10x2.Appearance = Appearance7
        Me.lblFhyo1_3Kingaku10x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku10x2.JustifyFull = True
        Me.lblFhyo1_3Kingaku10x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku10x2.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku10x2.Location = New System.Drawing.Point(48, 551)
        Me.lblFhyo1_3Kingaku10x2.Name = "lblFhyo1_3Kingaku10x2"
        Me.lblFhyo1_3Kingaku10x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_3Kingaku10x2.TabIndex = 111
        Me.lblFhyo1_3Kingaku10x2.Text = "還付税額"
        '
        'lblFhyo1_3Kingaku10x1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_3Kingaku10x1.Appearance = Appearance8
        Me.lblFhyo1_3Kingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku10x1.JustifyFull = True
        Me.lblFhyo1_3Kingaku10x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku10x1.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku10x1.Location = New System.Drawing.Point(48, 531)
        Me.lblFhyo1_3Kingaku10x1.Name = "lblFhyo1_3Kingaku10x1"
        Me.lblFhyo1_3Kingaku10x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_3Kingaku10x1.TabIndex = 110
        Me.lblFhyo1_3Kingaku10x1.Text = "控除不足"
        '
        'lblChihoShohizei3
        '
        Me.lblChihoShohizei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei3.IsVertical = True
        Me.lblChihoShohizei3.Location = New System.Drawing.Point(31, 533)
        Me.lblChihoShohizei3.Name = "lblChihoShohizei3"
        Me.lblChihoShohizei3.Size = New System.Drawing.Size(15, 79)
        Me.lblChihoShohizei3.TabIndex = 109
        Me.lblChihoShohizei3.TabStop = False
        Me.lblChihoShohizei3.Text = "る消費税額"
        Me.lblChihoShohizei3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChihoShohizei2
        '
        Me.lblChihoShohizei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei2.IsVertical = True
        Me.lblChihoShohizei2.Location = New System.Drawing.Point(16, 533)
        Me.lblChihoShohizei2.Name = "lblChihoShohizei2"
        Me.lblChihoShohizei2.Size = New System.Drawing.Size(15, 79)
        Me.lblChihoShohizei2.TabIndex = 108
        Me.lblChihoShohizei2.TabStop = False
        Me.lblChihoShohizei2.Text = "課税標準とな"
        Me.lblChihoShohizei2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChihoShohizei1
        '
        Me.lblChihoShohizei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei1.IsVertical = True
        Me.lblChihoShohizei1.Location = New System.Drawing.Point(1, 533)
        Me.lblChihoShohizei1.Name = "lblChihoShohizei1"
        Me.lblChihoShohizei1.Size = New System.Drawing.Size(15, 79)
        Me.lblChihoShohizei1.TabIndex = 105
        Me.lblChihoShohizei1.TabStop = False
        Me.lblChihoShohizei1.Text = "地方消費税の"
        Me.lblChihoShohizei1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(47, 531)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine22.TabIndex = 104
        Me.JalnorexLine22.TabStop = False
        '
        'lblFhyo1_3Kingaku10No
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku10No.Appearance = Appearance9
        Me.lblFhyo1_3Kingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku10No.Location = New System.Drawing.Point(158, 531)
        Me.lblFhyo1_3Kingaku10No.Name = "lblFhyo1_3Kingaku10No"
        Me.lblFhyo1_3Kingaku10No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_3Kingaku10No.TabIndex = 103
        Me.lblFhyo1_3Kingaku10No.Text = "⑩"
        '
        'lblFhyo1_3Kingaku9No
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku9No.Appearance = Appearance10
        Me.lblFhyo1_3Kingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku9No.Location = New System.Drawing.Point(158, 490)
        Me.lblFhyo1_3Kingaku9No.Name = "lblFhyo1_3Kingaku9No"
        Me.lblFhyo1_3Kingaku9No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_3Kingaku9No.TabIndex = 100
        Me.lblFhyo1_3Kingaku9No.Text = "⑨"
        '
        'lblFhyo1_3Kingaku9x2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Top"
        Me.lblFhyo1_3Kingaku9x2.Appearance = Appearance11
        Me.lblFhyo1_3Kingaku9x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku9x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku9x2.JustifyFull = True
        Me.lblFhyo1_3Kingaku9x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku9x2.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku9x2.Location = New System.Drawing.Point(2, 510)
        Me.lblFhyo1_3Kingaku9x2.Name = "lblFhyo1_3Kingaku9x2"
        Me.lblFhyo1_3Kingaku9x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_3Kingaku9x2.TabIndex = 99
        Me.lblFhyo1_3Kingaku9x2.Text = "（②＋③－⑦）"
        '
        'lblFhyo1_3Kingaku9x1
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_3Kingaku9x1.Appearance = Appearance12
        Me.lblFhyo1_3Kingaku9x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku9x1.JustifyFull = True
        Me.lblFhyo1_3Kingaku9x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku9x1.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku9x1.Location = New System.Drawing.Point(2, 490)
        Me.lblFhyo1_3Kingaku9x1.Name = "lblFhyo1_3Kingaku9x1"
        Me.lblFhyo1_3Kingaku9x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_3Kingaku9x1.TabIndex = 98
        Me.lblFhyo1_3Kingaku9x1.Text = "差引税額"
        '
        'lblFhyo1_3Kingaku8No
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku8No.Appearance = Appearance13
        Me.lblFhyo1_3Kingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku8No.Location = New System.Drawing.Point(158, 449)
        Me.lblFhyo1_3Kingaku8No.Name = "lblFhyo1_3Kingaku8No"
        Me.lblFhyo1_3Kingaku8No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_3Kingaku8No.TabIndex = 97
        Me.lblFhyo1_3Kingaku8No.Text = "⑧"
        '
        'lblFhyo1_3Kingaku8x2
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Top"
        Me.lblFhyo1_3Kingaku8x2.Appearance = Appearance14
        Me.lblFhyo1_3Kingaku8x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku8x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku8x2.JustifyFull = True
        Me.lblFhyo1_3Kingaku8x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku8x2.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku8x2.Location = New System.Drawing.Point(2, 469)
        Me.lblFhyo1_3Kingaku8x2.Name = "lblFhyo1_3Kingaku8x2"
        Me.lblFhyo1_3Kingaku8x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_3Kingaku8x2.TabIndex = 96
        Me.lblFhyo1_3Kingaku8x2.Text = "（⑦－②－③）"
        '
        'lblFhyo1_3Kingaku8x1
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_3Kingaku8x1.Appearance = Appearance15
        Me.lblFhyo1_3Kingaku8x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku8x1.JustifyFull = True
        Me.lblFhyo1_3Kingaku8x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku8x1.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku8x1.Location = New System.Drawing.Point(2, 449)
        Me.lblFhyo1_3Kingaku8x1.Name = "lblFhyo1_3Kingaku8x1"
        Me.lblFhyo1_3Kingaku8x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_3Kingaku8x1.TabIndex = 95
        Me.lblFhyo1_3Kingaku8x1.Text = "控除不足還付税額"
        '
        'lblFhyo1_3Kingaku5_2No
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku5_2No.Appearance = Appearance16
        Me.lblFhyo1_3Kingaku5_2No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku5_2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku5_2No.Location = New System.Drawing.Point(160, 327)
        Me.lblFhyo1_3Kingaku5_2No.Name = "lblFhyo1_3Kingaku5_2No"
        Me.lblFhyo1_3Kingaku5_2No.Size = New System.Drawing.Size(17, 40)
        Me.lblFhyo1_3Kingaku5_2No.TabIndex = 90
        Me.lblFhyo1_3Kingaku5_2No.Text = "⑤❘2"
        '
        'lblFhyo1_3Kingaku5_2x1
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_3Kingaku5_2x1.Appearance = Appearance17
        Me.lblFhyo1_3Kingaku5_2x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku5_2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku5_2x1.JustifyFull = True
        Me.lblFhyo1_3Kingaku5_2x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku5_2x1.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku5_2x1.Location = New System.Drawing.Point(72, 327)
        Me.lblFhyo1_3Kingaku5_2x1.Name = "lblFhyo1_3Kingaku5_2x1"
        Me.lblFhyo1_3Kingaku5_2x1.Size = New System.Drawing.Size(84, 14)
        Me.lblFhyo1_3Kingaku5_2x1.TabIndex = 88
        Me.lblFhyo1_3Kingaku5_2x1.Text = "特定課税仕入"
        '
        'lblFhyo1_3Kingaku5_1No
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku5_1No.Appearance = Appearance18
        Me.lblFhyo1_3Kingaku5_1No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku5_1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku5_1No.Location = New System.Drawing.Point(160, 286)
        Me.lblFhyo1_3Kingaku5_1No.Name = "lblFhyo1_3Kingaku5_1No"
        Me.lblFhyo1_3Kingaku5_1No.Size = New System.Drawing.Size(17, 40)
        Me.lblFhyo1_3Kingaku5_1No.TabIndex = 87
        Me.lblFhyo1_3Kingaku5_1No.Text = "⑤❘1"
        '
        'lblFhyo1_3Kingaku5_1x2
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Top"
        Me.lblFhyo1_3Kingaku5_1x2.Appearance = Appearance19
        Me.lblFhyo1_3Kingaku5_1x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku5_1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku5_1x2.JustifyFull = True
        Me.lblFhyo1_3Kingaku5_1x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku5_1x2.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku5_1x2.Location = New System.Drawing.Point(72, 306)
        Me.lblFhyo1_3Kingaku5_1x2.Name = "lblFhyo1_3Kingaku5_1x2"
        Me.lblFhyo1_3Kingaku5_1x2.Size = New System.Drawing.Size(84, 20)
        Me.lblFhyo1_3Kingaku5_1x2.TabIndex = 86
        Me.lblFhyo1_3Kingaku5_1x2.Text = "対価に係る税額"
        '
        'lblFhyo1_3Kingaku5_1x1
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_3Kingaku5_1x1.Appearance = Appearance20
        Me.lblFhyo1_3Kingaku5_1x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku5_1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku5_1x1.JustifyFull = True
        Me.lblFhyo1_3Kingaku5_1x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku5_1x1.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku5_1x1.Location = New System.Drawing.Point(72, 286)
        Me.lblFhyo1_3Kingaku5_1x1.Name = "lblFhyo1_3Kingaku5_1x1"
        Me.lblFhyo1_3Kingaku5_1x1.Size = New System.Drawing.Size(84, 20)
        Me.lblFhyo1_3Kingaku5_1x1.TabIndex = 85
        Me.lblFhyo1_3Kingaku5_1x1.Text = "売上げの返還等"
        '
        'lblFhyo1_3Kingaku5No
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku5No.Appearance = Appearance21
        Me.lblFhyo1_3Kingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku5No.Location = New System.Drawing.Point(158, 245)
        Me.lblFhyo1_3Kingaku5No.Name = "lblFhyo1_3Kingaku5No"
        Me.lblFhyo1_3Kingaku5No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_3Kingaku5No.TabIndex = 84
        Me.lblFhyo1_3Kingaku5No.Text = "⑤"
        '
        'lblFhyo1_3Kingaku5x2
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Top"
        Me.lblFhyo1_3Kingaku5x2.Appearance = Appearance22
        Me.lblFhyo1_3Kingaku5x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku5x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku5x2.JustifyFull = True
        Me.lblFhyo1_3Kingaku5x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku5x2.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku5x2.Location = New System.Drawing.Point(48, 265)
        Me.lblFhyo1_3Kingaku5x2.Name = "lblFhyo1_3Kingaku5x2"
        Me.lblFhyo1_3Kingaku5x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_3Kingaku5x2.TabIndex = 83
        Me.lblFhyo1_3Kingaku5x2.Text = "に係る税額"
        '
        'lblFhyo1_3Kingaku5x1
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_3Kingaku5x1.Appearance = Appearance23
        Me.lblFhyo1_3Kingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku5x1.JustifyFull = True
        Me.lblFhyo1_3Kingaku5x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku5x1.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku5x1.Location = New System.Drawing.Point(48, 245)
        Me.lblFhyo1_3Kingaku5x1.Name = "lblFhyo1_3Kingaku5x1"
        Me.lblFhyo1_3Kingaku5x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_3Kingaku5x1.TabIndex = 82
        Me.lblFhyo1_3Kingaku5x1.Text = "返還等対価"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 448)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine18.TabIndex = 81
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(71, 326)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(752, 1)
        Me.JalnorexLine17.TabIndex = 80
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(47, 285)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine16.TabIndex = 79
        Me.JalnorexLine16.TabStop = False
        '
        'lblFhyo1_3Kingaku4No
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku4No.Appearance = Appearance24
        Me.lblFhyo1_3Kingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo1_3Kingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku4No.Location = New System.Drawing.Point(158, 204)
        Me.lblFhyo1_3Kingaku4No.Name = "lblFhyo1_3Kingaku4No"
        Me.lblFhyo1_3Kingaku4No.Size = New System.Drawing.Size(20, 40)
    End Sub

End Class
