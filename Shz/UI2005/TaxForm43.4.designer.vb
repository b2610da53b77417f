Partial Class frmShzVR030Fuhyo43
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo4_3Kingaku4A
        '
        Me.txtFhyo4_3Kingaku4A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku4A.TabIndex = 12
        Me.txtFhyo4_3Kingaku4A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_3Kingaku4A.Value = Nothing
        '
        'txtFhyo4_3Kingaku3C
        '
        Me.txtFhyo4_3Kingaku3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku3C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo4_3Kingaku3C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku3C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku3C.Location = New System.Drawing.Point(636, 152)
        Me.txtFhyo4_3Kingaku3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku3C.Name = "txtFhyo4_3Kingaku3C"
        Me.txtFhyo4_3Kingaku3C.ReadOnly = True
        Me.txtFhyo4_3Kingaku3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_3Kingaku3C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku3C.TabIndex = 11
        Me.txtFhyo4_3Kingaku3C.TabStop = False
        Me.txtFhyo4_3Kingaku3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_3Kingaku3C.Value = Nothing
        '
        'txtFhyo4_3Kingaku2C
        '
        Me.txtFhyo4_3Kingaku2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku2C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo4_3Kingaku2C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku2C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku2C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku2C.Location = New System.Drawing.Point(636, 110)
        Me.txtFhyo4_3Kingaku2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku2C.Name = "txtFhyo4_3Kingaku2C"
        Me.txtFhyo4_3Kingaku2C.ReadOnly = True
        Me.txtFhyo4_3Kingaku2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_3Kingaku2C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku2C.TabIndex = 8
        Me.txtFhyo4_3Kingaku2C.TabStop = False
        Me.txtFhyo4_3Kingaku2C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_3Kingaku2C.Value = Nothing
        '
        'txtFhyo4_3Kingaku1C
        '
        Me.txtFhyo4_3Kingaku1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku1C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo4_3Kingaku1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku1C.Location = New System.Drawing.Point(636, 31)
        Me.txtFhyo4_3Kingaku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku1C.Name = "txtFhyo4_3Kingaku1C"
        Me.txtFhyo4_3Kingaku1C.ReadOnly = True
        Me.txtFhyo4_3Kingaku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_3Kingaku1C.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo4_3Kingaku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1C.TabIndex = 2
        Me.txtFhyo4_3Kingaku1C.TabStop = False
        Me.txtFhyo4_3Kingaku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_3Kingaku1C.Value = Nothing
        '
        'lblFhyo4_3Kingaku13
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku13.Appearance = Appearance7
        Me.lblFhyo4_3Kingaku13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku13.JustifyFull = True
        Me.lblFhyo4_3Kingaku13.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku13.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku13.Location = New System.Drawing.Point(48, 560)
        Me.lblFhyo4_3Kingaku13.Name = "lblFhyo4_3Kingaku13"
        Me.lblFhyo4_3Kingaku13.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo4_3Kingaku13.TabIndex = 125
        Me.lblFhyo4_3Kingaku13.Text = "納税額"
        '
        'lblFhyo4_3Kingaku12
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku12.Appearance = Appearance10
        Me.lblFhyo4_3Kingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku12.JustifyFull = True
        Me.lblFhyo4_3Kingaku12.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku12.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku12.Location = New System.Drawing.Point(48, 517)
        Me.lblFhyo4_3Kingaku12.Name = "lblFhyo4_3Kingaku12"
        Me.lblFhyo4_3Kingaku12.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo4_3Kingaku12.TabIndex = 124
        Me.lblFhyo4_3Kingaku12.Text = "還付額"
        '
        'lblJotoWarigaku
        '
        Me.lblJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJotoWarigaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJotoWarigaku.IsVertical = True
        Me.lblJotoWarigaku.Location = New System.Drawing.Point(13, 521)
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
        Me.JalnorexLine26.Location = New System.Drawing.Point(47, 516)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 85)
        Me.JalnorexLine26.TabIndex = 120
        Me.JalnorexLine26.TabStop = False
        '
        'lblFhyo4_3Kingaku13No
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku13No.Appearance = Appearance8
        Me.lblFhyo4_3Kingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku13No.Location = New System.Drawing.Point(158, 558)
        Me.lblFhyo4_3Kingaku13No.Name = "lblFhyo4_3Kingaku13No"
        Me.lblFhyo4_3Kingaku13No.Size = New System.Drawing.Size(20, 42)
        Me.lblFhyo4_3Kingaku13No.TabIndex = 119
        Me.lblFhyo4_3Kingaku13No.Text = "⑬"
        '
        'lblFhyo4_3Kingaku12No
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku12No.Appearance = Appearance9
        Me.lblFhyo4_3Kingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku12No.Location = New System.Drawing.Point(158, 516)
        Me.lblFhyo4_3Kingaku12No.Name = "lblFhyo4_3Kingaku12No"
        Me.lblFhyo4_3Kingaku12No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_3Kingaku12No.TabIndex = 114
        Me.lblFhyo4_3Kingaku12No.Text = "⑫"
        '
        'lblFhyo4_3Kingaku11
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku11.Appearance = Appearance2
        Me.lblFhyo4_3Kingaku11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku11.JustifyFull = True
        Me.lblFhyo4_3Kingaku11.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku11.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku11.Location = New System.Drawing.Point(48, 476)
        Me.lblFhyo4_3Kingaku11.Name = "lblFhyo4_3Kingaku11"
        Me.lblFhyo4_3Kingaku11.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo4_3Kingaku11.TabIndex = 113
        Me.lblFhyo4_3Kingaku11.Text = "差引税額"
        '
        'lblFhyo4_3Kingaku11No
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku11No.Appearance = Appearance4
        Me.lblFhyo4_3Kingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku11No.Location = New System.Drawing.Point(158, 474)
        Me.lblFhyo4_3Kingaku11No.Name = "lblFhyo4_3Kingaku11No"
        Me.lblFhyo4_3Kingaku11No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_3Kingaku11No.TabIndex = 112
        Me.lblFhyo4_3Kingaku11No.Text = "⑪"
        '
        'lblFhyo4_3Kingaku10x1
        '
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_3Kingaku10x1.Appearance = Appearance85
        Me.lblFhyo4_3Kingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku10x1.JustifyFull = True
        Me.lblFhyo4_3Kingaku10x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku10x1.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku10x1.Location = New System.Drawing.Point(48, 434)
        Me.lblFhyo4_3Kingaku10x1.Name = "lblFhyo4_3Kingaku10x1"
        Me.lblFhyo4_3Kingaku10x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_3Kingaku10x1.TabIndex = 110
        Me.lblFhyo4_3Kingaku10x1.Text = "控除不足"
        '
        'lblChihoShohizei3
        '
        Me.lblChihoShohizei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei3.IsVertical = True
        Me.lblChihoShohizei3.Location = New System.Drawing.Point(31, 436)
        Me.lblChihoShohizei3.Name = "lblChihoShohizei3"
        Me.lblChihoShohizei3.Size = New System.Drawing.Size(15, 80)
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
        Me.lblChihoShohizei2.Location = New System.Drawing.Point(16, 436)
        Me.lblChihoShohizei2.Name = "lblChihoShohizei2"
        Me.lblChihoShohizei2.Size = New System.Drawing.Size(15, 80)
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
        Me.lblChihoShohizei1.Location = New System.Drawing.Point(1, 436)
        Me.lblChihoShohizei1.Name = "lblChihoShohizei1"
        Me.lblChihoShohizei1.Size = New System.Drawing.Size(15, 80)
        Me.lblChihoShohizei1.TabIndex = 105
        Me.lblChihoShohizei1.TabStop = False
        Me.lblChihoShohizei1.Text = "地方消費税の"
        Me.lblChihoShohizei1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(47, 433)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine22.TabIndex = 104
        Me.JalnorexLine22.TabStop = False
        '
        'lblFhyo4_3Kingaku10No
        '
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku10No.Appearance = Appearance86
        Me.lblFhyo4_3Kingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku10No.Location = New System.Drawing.Point(158, 434)
        Me.lblFhyo4_3Kingaku10No.Name = "lblFhyo4_3Kingaku10No"
        Me.lblFhyo4_3Kingaku10No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_3Kingaku10No.TabIndex = 103
        Me.lblFhyo4_3Kingaku10No.Text = "⑩"
        '
        'lblFhyo4_3Kingaku9No
        '
        Appearance81.TextHAlignAsString = "Center"
        Appearance81.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku9No.Appearance = Appearance81
        Me.lblFhyo4_3Kingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku9No.Location = New System.Drawing.Point(158, 392)
        Me.lblFhyo4_3Kingaku9No.Name = "lblFhyo4_3Kingaku9No"
        Me.lblFhyo4_3Kingaku9No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_3Kingaku9No.TabIndex = 100
        Me.lblFhyo4_3Kingaku9No.Text = "⑨"
        '
        'lblFhyo4_3Kingaku9x2
        '
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Top"
        Me.lblFhyo4_3Kingaku9x2.Appearance = Appearance88
        Me.lblFhyo4_3Kingaku9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku9x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku9x2.JustifyFull = True
        Me.lblFhyo4_3Kingaku9x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku9x2.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku9x2.Location = New System.Drawing.Point(2, 412)
        Me.lblFhyo4_3Kingaku9x2.Name = "lblFhyo4_3Kingaku9x2"
        Me.lblFhyo4_3Kingaku9x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_3Kingaku9x2.TabIndex = 99
        Me.lblFhyo4_3Kingaku9x2.Text = "（②＋③－⑦）"
        '
        'lblFhyo4_3Kingaku9x1
        '
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_3Kingaku9x1.Appearance = Appearance87
        Me.lblFhyo4_3Kingaku9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku9x1.JustifyFull = True
        Me.lblFhyo4_3Kingaku9x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku9x1.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku9x1.Location = New System.Drawing.Point(2, 392)
        Me.lblFhyo4_3Kingaku9x1.Name = "lblFhyo4_3Kingaku9x1"
        Me.lblFhyo4_3Kingaku9x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_3Kingaku9x1.TabIndex = 98
        Me.lblFhyo4_3Kingaku9x1.Text = "差引税額"
        '
        'lblFhyo4_3Kingaku8No
        '
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku8No.Appearance = Appearance90
        Me.lblFhyo4_3Kingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku8No.Location = New System.Drawing.Point(158, 350)
        Me.lblFhyo4_3Kingaku8No.Name = "lblFhyo4_3Kingaku8No"
        Me.lblFhyo4_3Kingaku8No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_3Kingaku8No.TabIndex = 97
        Me.lblFhyo4_3Kingaku8No.Text = "⑧"
        '
        'lblFhyo4_3Kingaku8x2
        '
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Top"
        Me.lblFhyo4_3Kingaku8x2.Appearance = Appearance91
        Me.lblFhyo4_3Kingaku8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku8x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku8x2.JustifyFull = True
        Me.lblFhyo4_3Kingaku8x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku8x2.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku8x2.Location = New System.Drawing.Point(2, 370)
        Me.lblFhyo4_3Kingaku8x2.Name = "lblFhyo4_3Kingaku8x2"
        Me.lblFhyo4_3Kingaku8x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_3Kingaku8x2.TabIndex = 96
        Me.lblFhyo4_3Kingaku8x2.Text = "（⑦－②－③）"
        '
        'lblFhyo4_3Kingaku8x1
        '
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_3Kingaku8x1.Appearance = Appearance80
        Me.lblFhyo4_3Kingaku8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku8x1.JustifyFull = True
        Me.lblFhyo4_3Kingaku8x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku8x1.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku8x1.Location = New System.Drawing.Point(2, 350)
        Me.lblFhyo4_3Kingaku8x1.Name = "lblFhyo4_3Kingaku8x1"
        Me.lblFhyo4_3Kingaku8x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_3Kingaku8x1.TabIndex = 95
        Me.lblFhyo4_3Kingaku8x1.Text = "控除不足還付税額"
        '
        'DeductionTaxLabel
        '
        Me.DeductionTaxLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DeductionTaxLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DeductionTaxLabel.IsVertical = True
        Me.DeductionTaxLabel.Location = New System.Drawing.Point(13, 186)
        Me.DeductionTaxLabel.Name = "lblKojoZeigaku"
        Me.DeductionTaxLabel.Size = New System.Drawing.Size(18, 163)
        Me.DeductionTaxLabel.TabIndex = 91
        Me.DeductionTaxLabel.TabStop = False
        Me.DeductionTaxLabel.Text = "控   除   税   額"
        Me.DeductionTaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFhyo4_3Kingaku7No
        '
        Appearance83.TextHAlignAsString = "Center"
        Appearance83.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku7No.Appearance = Appearance83
        Me.lblFhyo4_3Kingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku7No.Location = New System.Drawing.Point(158, 308)
        Me.lblFhyo4_3Kingaku7No.Name = "lblFhyo4_3Kingaku7No"
        Me.lblFhyo4_3Kingaku7No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_3Kingaku7No.TabIndex = 90
        Me.lblFhyo4_3Kingaku7No.Text = "⑦"
        '
        'lblFhyo4_3Kingaku7x2
        '
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Top"
        Me.lblFhyo4_3Kingaku7x2.Appearance = Appearance79
        Me.lblFhyo4_3Kingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku7x2.JustifyFull = True
        Me.lblFhyo4_3Kingaku7x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku7x2.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku7x2.Location = New System.Drawing.Point(48, 328)
        Me.lblFhyo4_3Kingaku7x2.Name = "lblFhyo4_3Kingaku7x2"
        Me.lblFhyo4_3Kingaku7x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_3Kingaku7x2.TabIndex = 89
        Me.lblFhyo4_3Kingaku7x2.Text = "（④＋⑤＋⑥）"
        '
        'lblFhyo4_3Kingaku7x1
        '
        Appearance82.TextHAlignAsString = "Center"
        Appearance82.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_3Kingaku7x1.Appearance = Appearance82
        Me.lblFhyo4_3Kingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku7x1.JustifyFull = True
        Me.lblFhyo4_3Kingaku7x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku7x1.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku7x1.Location = New System.Drawing.Point(48, 308)
        Me.lblFhyo4_3Kingaku7x1.Name = "lblFhyo4_3Kingaku7x1"
        Me.lblFhyo4_3Kingaku7x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_3Kingaku7x1.TabIndex = 88
        Me.lblFhyo4_3Kingaku7x1.Text = "控除税額小計"
        '
        'lblFhyo4_3Kingaku6No
        '
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku6No.Appearance = Appearance84
        Me.lblFhyo4_3Kingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku6No.Location = New System.Drawing.Point(158, 268)
        Me.lblFhyo4_3Kingaku6No.Name = "lblFhyo4_3Kingaku6No"
        Me.lblFhyo4_3Kingaku6No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_3Kingaku6No.TabIndex = 87
        Me.lblFhyo4_3Kingaku6No.Text = "⑥"
        '
        'lblFhyo4_3Kingaku6x2
        '
        Appearance93.TextHAlignAsString = "Center"
        Appearance93.TextVAlignAsString = "Top"
        Me.lblFhyo4_3Kingaku6x2.Appearance = Appearance93
        Me.lblFhyo4_3Kingaku6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku6x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku6x2.JustifyFull = True
        Me.lblFhyo4_3Kingaku6x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku6x2.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku6x2.Location = New System.Drawing.Point(48, 288)
        Me.lblFhyo4_3Kingaku6x2.Name = "lblFhyo4_3Kingaku6x2"
        Me.lblFhyo4_3Kingaku6x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_3Kingaku6x2.TabIndex = 86
        Me.lblFhyo4_3Kingaku6x2.Text = "係る税額"
        '
        'lblFhyo4_3Kingaku6x1
        '
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_3Kingaku6x1.Appearance = Appearance97
        Me.lblFhyo4_3Kingaku6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku6x1.JustifyFull = True
        Me.lblFhyo4_3Kingaku6x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku6x1.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku6x1.Location = New System.Drawing.Point(48, 268)
        Me.lblFhyo4_3Kingaku6x1.Name = "lblFhyo4_3Kingaku6x1"
        Me.lblFhyo4_3Kingaku6x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_3Kingaku6x1.TabIndex = 85
        Me.lblFhyo4_3Kingaku6x1.Text = "貸倒れに"
        '
        'lblFhyo4_3Kingaku5No
        '
        Appearance95.TextHAlignAsString = "Center"
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku5No.Appearance = Appearance95
        Me.lblFhyo4_3Kingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku5No.Location = New System.Drawing.Point(158, 226)
        Me.lblFhyo4_3Kingaku5No.Name = "lblFhyo4_3Kingaku5No"
        Me.lblFhyo4_3Kingaku5No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_3Kingaku5No.TabIndex = 33
        Me.lblFhyo4_3Kingaku5No.Text = "⑤"
        '
        'lblFhyo4_3Kingaku5x2
        '
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Top"
        Me.lblFhyo4_3Kingaku5x2.Appearance = Appearance92
        Me.lblFhyo4_3Kingaku5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku5x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku5x2.JustifyFull = True
        Me.lblFhyo4_3Kingaku5x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku5x2.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku5x2.Location = New System.Drawing.Point(48, 246)
        Me.lblFhyo4_3Kingaku5x2.Name = "lblFhyo4_3Kingaku5x2"
        Me.lblFhyo4_3Kingaku5x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_3Kingaku5x2.TabIndex = 83
        Me.lblFhyo4_3Kingaku5x2.Text = "に係る税額"
        '
        'lblFhyo4_3Kingaku5x1
        '
        Appearance94.TextHAlignAsString = "Center"
        Appearance94.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_3Kingaku5x1.Appearance = Appearance94
        Me.lblFhyo4_3Kingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku5x1.JustifyFull = True
        Me.lblFhyo4_3Kingaku5x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku5x1.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku5x1.Location = New System.Drawing.Point(48, 226)
        Me.lblFhyo4_3Kingaku5x1.Name = "lblFhyo4_3Kingaku5x1"
        Me.lblFhyo4_3Kingaku5x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_3Kingaku5x1.TabIndex = 82
        Me.lblFhyo4_3Kingaku5x1.Text = "返還等対価"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(47, 266)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine16.TabIndex = 79
        Me.JalnorexLine16.TabStop = False
        '
        'lblFhyo4_3Kingaku4No
        '
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku4No.Appearance = Appearance96
        Me.lblFhyo4_3Kingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku4No.Location = New System.Drawing.Point(158, 186)
        Me.lblFhyo4_3Kingaku4No.Name = "lblFhyo4_3Kingaku4No"
        Me.lblFhyo4_3Kingaku4No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_3Kingaku4No.TabIndex = 29
        Me.lblFhyo4_3Kingaku4No.Text = "④"
        '
        'lblFhyo4_3Kingaku4x2
        '
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Top"
        Me.lblFhyo4_3Kingaku4x2.Appearance = Appearance98
        Me.lblFhyo4_3Kingaku4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))

    End Sub

End Class
