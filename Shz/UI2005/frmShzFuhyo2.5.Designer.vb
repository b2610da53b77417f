Partial Public Class frmShzFuhyo2
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。 
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtKazeiJotoTaika2
        '
        Me.txtKazeiJotoTaika2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiJotoTaika2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKazeiJotoTaika2.Location = New System.Drawing.Point(568, 164)
        Me.txtKazeiJotoTaika2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiJotoTaika2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiJotoTaika2.Name = "txtKazeiJotoTaika2"
        Me.txtKazeiJotoTaika2.ReadOnly = True
        Me.txtKazeiJotoTaika2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiJotoTaika2.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiJotoTaika2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidable, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiJotoTaika2.TabIndex = 0
        Me.txtKazeiJotoTaika2.TabStop = False
        Me.txtKazeiJotoTaika2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiJotoTaika2.Value = Nothing
        '
        'txtKazeiJototaika
        '
        Me.txtKazeiJototaika.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiJototaika.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiJototaika.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiJototaika.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiJototaika.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiJototaika.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidable, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiJototaika.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiJototaika.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiJototaika.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKazeiJototaika.Location = New System.Drawing.Point(568, 125)
        Me.txtKazeiJototaika.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiJototaika.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiJototaika.Name = "txtKazeiJototaika"
        Me.txtKazeiJototaika.ReadOnly = True
        Me.txtKazeiJototaika.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiJototaika.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiJototaika.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidable, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiJototaika.TabIndex = 0
        Me.txtKazeiJototaika.TabStop = False
        Me.txtKazeiJototaika.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiJototaika.Value = Nothing
        '
        'txtKazeiUriagegaku
        '
        Me.txtKazeiUriagegaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriagegaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriagegaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiUriagegaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriagegaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidable, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriagegaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriagegaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriagegaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKazeiUriagegaku.Location = New System.Drawing.Point(568, 8)
        Me.txtKazeiUriagegaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriagegaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriagegaku.Name = "txtKazeiUriagegaku"
        Me.txtKazeiUriagegaku.ReadOnly = True
        Me.txtKazeiUriagegaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriagegaku.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiUriagegaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidable, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriagegaku.TabIndex = 1
        Me.txtKazeiUriagegaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriagegaku.Value = Nothing
        '
        'JalnorexTransparentLabel2
        '
        Me.JalnorexTransparentLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.JalnorexTransparentLabel2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.JalnorexTransparentLabel2.IsEllipse = True
        Me.JalnorexTransparentLabel2.Location = New System.Drawing.Point(538, 871)
        Me.JalnorexTransparentLabel2.Name = "JalnorexTransparentLabel2"
        Me.JalnorexTransparentLabel2.Size = New System.Drawing.Size(14, 14)
        Me.JalnorexTransparentLabel2.TabIndex = 120
        Me.JalnorexTransparentLabel2.TabStop = False
        Me.JalnorexTransparentLabel2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNo22
        '
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblNo22.Appearance = Appearance71
        Me.lblNo22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo22.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo22.Location = New System.Drawing.Point(529, 858)
        Me.lblNo22.Name = "lblNo22"
        Me.lblNo22.Size = New System.Drawing.Size(32, 40)
        Me.lblNo22.TabIndex = 116
        Me.lblNo22.Text = "22"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine31.Location = New System.Drawing.Point(560, 858)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine31.TabIndex = 115
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine30.Location = New System.Drawing.Point(560, 819)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine30.TabIndex = 113
        Me.JalnorexLine30.TabStop = False
        '
        'lblNo20
        '
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblNo20.Appearance = Appearance72
        Me.lblNo20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo20.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo20.Location = New System.Drawing.Point(529, 780)
        Me.lblNo20.Name = "lblNo20"
        Me.lblNo20.Size = New System.Drawing.Size(32, 40)
        Me.lblNo20.TabIndex = 112
        Me.lblNo20.Text = "⑳"
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine29.Location = New System.Drawing.Point(560, 780)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine29.TabIndex = 111
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine28.Location = New System.Drawing.Point(560, 741)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine28.TabIndex = 109
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine27.Location = New System.Drawing.Point(560, 702)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine27.TabIndex = 107
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 780)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(41, 79)
        Me.JalnorexLine26.TabIndex = 105
        Me.JalnorexLine26.TabStop = False
        '
        'lblKojoTaishoSiiregakuzei
        '
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblKojoTaishoSiiregakuzei.Appearance = Appearance73
        Me.lblKojoTaishoSiiregakuzei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoSiiregakuzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoSiiregakuzei.JustifyFull = True
        Me.lblKojoTaishoSiiregakuzei.JustifyPaddingLeft = 10
        Me.lblKojoTaishoSiiregakuzei.JustifyPaddingRight = 10
        Me.lblKojoTaishoSiiregakuzei.Location = New System.Drawing.Point(44, 784)
        Me.lblKojoTaishoSiiregakuzei.Name = "lblKojoTaishoSiiregakuzei"
        Me.lblKojoTaishoSiiregakuzei.Size = New System.Drawing.Size(490, 18)
        Me.lblKojoTaishoSiiregakuzei.TabIndex = 103
        Me.lblKojoTaishoSiiregakuzei.Text = "控除対象仕入税額"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine25.Location = New System.Drawing.Point(0, 702)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(41, 79)
        Me.JalnorexLine25.TabIndex = 102
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine23.Location = New System.Drawing.Point(560, 663)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine23.TabIndex = 97
        Me.JalnorexLine23.TabStop = False
        '
        'lblNo16
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblNo16.Appearance = Appearance74
        Me.lblNo16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo16.Location = New System.Drawing.Point(529, 624)
        Me.lblNo16.Name = "lblNo16"
        Me.lblNo16.Size = New System.Drawing.Size(32, 40)
        Me.lblNo16.TabIndex = 96
        Me.lblNo16.Text = "⑯"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine22.Location = New System.Drawing.Point(560, 624)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine22.TabIndex = 95
        Me.JalnorexLine22.TabStop = False
        '
        'lblNo15
        '
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblNo15.Appearance = Appearance75
        Me.lblNo15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo15.Location = New System.Drawing.Point(529, 585)
        Me.lblNo15.Name = "lblNo15"
        Me.lblNo15.Size = New System.Drawing.Size(32, 40)
        Me.lblNo15.TabIndex = 94
        Me.lblNo15.Text = "⑮"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine21.Location = New System.Drawing.Point(560, 585)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine21.TabIndex = 93
        Me.JalnorexLine21.TabStop = False
        '
        'lblNo14
        '
        Appearance76.TextHAlignAsString = "Center"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblNo14.Appearance = Appearance76
        Me.lblNo14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo14.Location = New System.Drawing.Point(529, 546)
        Me.lblNo14.Name = "lblNo14"
        Me.lblNo14.Size = New System.Drawing.Size(32, 40)
        Me.lblNo14.TabIndex = 92
        Me.lblNo14.Text = "⑭"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine20.Location = New System.Drawing.Point(560, 546)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine20.TabIndex = 91
        Me.JalnorexLine20.TabStop = False
        '
        'lblNo13
        '
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblNo13.Appearance = Appearance77
        Me.lblNo13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo13.Location = New System.Drawing.Point(529, 507)
        Me.lblNo13.Name = "lblNo13"
        Me.lblNo13.Size = New System.Drawing.Size(32, 40)
        Me.lblNo13.TabIndex = 86
        Me.lblNo13.Text = "⑬"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine18.Location = New System.Drawing.Point(560, 507)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine18.TabIndex = 85
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine17.Location = New System.Drawing.Point(560, 468)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine17.TabIndex = 82
        Me.JalnorexLine17.TabStop = False
        '
        'lblNo11
        '
        Appearance78.TextHAlignAsString = "Center"
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblNo11.Appearance = Appearance78
        Me.lblNo11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo11.Location = New System.Drawing.Point(529, 429)
        Me.lblNo11.Name = "lblNo11"
        Me.lblNo11.Size = New System.Drawing.Size(32, 40)
        Me.lblNo11.TabIndex = 81
        Me.lblNo11.Text = "⑪"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine16.Location = New System.Drawing.Point(560, 429)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine16.TabIndex = 80
        Me.JalnorexLine16.TabStop = False
        '
        'lblNo10
        '
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblNo10.Appearance = Appearance79
        Me.lblNo10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.Location = New System.Drawing.Point(529, 390)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(32, 40)
        Me.lblNo10.TabIndex = 79
        Me.lblNo10.Text = "⑩"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine15.Location = New System.Drawing.Point(560, 390)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine15.TabIndex = 78
        Me.JalnorexLine15.TabStop = False
        '
        'lblNo9
        '
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblNo9.Appearance = Appearance80
        Me.lblNo9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.Location = New System.Drawing.Point(529, 351)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(32, 40)
        Me.lblNo9.TabIndex = 77
        Me.lblNo9.Text = "⑨"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine14.Location = New System.Drawing.Point(560, 351)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine14.TabIndex = 76
        Me.JalnorexLine14.TabStop = False
        '
        'lblNo8
        '
        Appearance81.TextHAlignAsString = "Center"
        Appearance81.TextVAlignAsString = "Middle"
        Me.lblNo8.Appearance = Appearance81
        Me.lblNo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo8.Location = New System.Drawing.Point(529, 312)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.Size = New System.Drawing.Size(32, 40)
        Me.lblNo8.TabIndex = 75
        Me.lblNo8.Text = "⑧"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine13.Location = New System.Drawing.Point(560, 312)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine13.TabIndex = 74
        Me.JalnorexLine13.TabStop = False
        '
        'lblKazeikamotsuSyohizeigaku
        '
        Appearance82.TextHAlignAsString = "Center"
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblKazeikamotsuSyohizeigaku.Appearance = Appearance82
        Me.lblKazeikamotsuSyohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeikamotsuSyohizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeikamotsuSyohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeikamotsuSyohizeigaku.JustifyFull = True
        Me.lblKazeikamotsuSyohizeigaku.JustifyPaddingLeft = 10
        Me.lblKazeikamotsuSyohizeigaku.JustifyPaddingRight = 10
        Me.lblKazeikamotsuSyohizeigaku.Location = New System.Drawing.Point(40, 390)
        Me.lblKazeikamotsuSyohizeigaku.Name = "lblKazeikamotsuSyohizeigaku"
        Me.lblKazeikamotsuSyohizeigaku.Size = New System.Drawing.Size(490, 40)
        Me.lblKazeikamotsuSyohizeigaku.TabIndex = 72
        Me.lblKazeikamotsuSyohizeigaku.Text = "課税貨物に係る消費税額"
        '
        'lblKazeiSyohizeigaku
        '
        Appearance83.TextHAlignAsString = "Center"
        Appearance83.TextVAlignAsString = "Middle"
        Me.lblKazeiSyohizeigaku.Appearance = Appearance83
        Me.lblKazeiSyohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiSyohizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiSyohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiSyohizeigaku.JustifyFull = True
        Me.lblKazeiSyohizeigaku.JustifyPaddingLeft = 10
        Me.lblKazeiSyohizeigaku.JustifyPaddingRight = 10
        Me.lblKazeiSyohizeigaku.Location = New System.Drawing.Point(40, 351)
        Me.lblKazeiSyohizeigaku.Name = "lblKazeiSyohizeigaku"
        Me.lblKazeiSyohizeigaku.Size = New System.Drawing.Size(490, 40)
        Me.lblKazeiSyohizeigaku.TabIndex = 71
        Me.lblKazeiSyohizeigaku.Text = "課税仕入れに係る消費税額（⑧Ｘ４／１０５）"
        '
        'lblKazeiSiharaiTaika
        '
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblKazeiSiharaiTaika.Appearance = Appearance84
        Me.lblKazeiSiharaiTaika.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiSiharaiTaika.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiSiharaiTaika.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiSiharaiTaika.JustifyFull = True
        Me.lblKazeiSiharaiTaika.JustifyPaddingLeft = 10
        Me.lblKazeiSiharaiTaika.JustifyPaddingRight = 10
        Me.lblKazeiSiharaiTaika.Location = New System.Drawing.Point(40, 312)
        Me.lblKazeiSiharaiTaika.Name = "lblKazeiSiharaiTaika"
        Me.lblKazeiSiharaiTaika.Size = New System.Drawing.Size(490, 40)
        Me.lblKazeiSiharaiTaika.TabIndex = 70
        Me.lblKazeiSiharaiTaika.Text = "課税仕入れに係る支払対価の額（税込み）"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine11.Location = New System.Drawing.Point(560, 273)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine11.TabIndex = 67
        Me.JalnorexLine11.TabStop = False
        '
        'lblNo7
        '
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblNo7.Appearance = Appearance85
        Me.lblNo7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo7.Location = New System.Drawing.Point(529, 234)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.Size = New System.Drawing.Size(32, 40)
        Me.lblNo7.TabIndex = 66
        Me.lblNo7.Text = "⑦"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine10.Location = New System.Drawing.Point(560, 234)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine10.TabIndex = 65
        Me.JalnorexLine10.TabStop = False
        '
        'lblNo6
        '
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblNo6.Appearance = Appearance86
        Me.lblNo6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo6.Location = New System.Drawing.Point(529, 195)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.Size = New System.Drawing.Size(32, 40)
        Me.lblNo6.TabIndex = 64
        Me.lblNo6.Text = "⑥"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine9.Location = New System.Drawing.Point(560, 195)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine9.TabIndex = 63
        Me.JalnorexLine9.TabStop = False
        '
        'lblNo5
        '
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblNo5.Appearance = Appearance87
        Me.lblNo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo5.Location = New System.Drawing.Point(529, 156)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.Size = New System.Drawing.Size(32, 40)
        Me.lblNo5.TabIndex = 62
        Me.lblNo5.Text = "⑤"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine8.Location = New System.Drawing.Point(560, 156)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine8.TabIndex = 61
        Me.JalnorexLine8.TabStop = False
        '
        'lblNo4
        '
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblNo4.Appearance = Appearance88
        Me.lblNo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo4.Location = New System.Drawing.Point(529, 117)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.Size = New System.Drawing.Size(32, 40)
        Me.lblNo4.TabIndex = 60
        Me.lblNo4.Text = "④"
        '
        'lblNo3
        '
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblNo3.Appearance = Appearance89
        Me.lblNo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.Location = New System.Drawing.Point(529, 78)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(32, 40)
        Me.lblNo3.TabIndex = 59
        Me.lblNo3.Text = "③"
        '
        'lblNo2
        '
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblNo2.Appearance = Appearance90
        Me.lblNo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(529, 39)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(32, 40)
        Me.lblNo2.TabIndex = 58
        Me.lblNo2.Text = "②"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine7.Location = New System.Drawing.Point(560, 117)
        Me.JalnorexLine7.Name = "JalnorexLine7"
    End Sub

End Class
