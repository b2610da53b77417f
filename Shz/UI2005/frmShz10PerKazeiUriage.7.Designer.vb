Partial Class frmShz10PerKazeiUriage
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtKazeiUriageKingaku4D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku4D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku4D.Name = "txtKazeiUriageKingaku4D"
        Me.txtKazeiUriageKingaku4D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku4D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku4D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku4D.TabIndex = 14
        Me.txtKazeiUriageKingaku4D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku4D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotLine
        Me.JalnorexLine20.Location = New System.Drawing.Point(394, 0)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 205)
        Me.JalnorexLine20.TabIndex = 1895
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotLine
        Me.JalnorexLine17.Location = New System.Drawing.Point(702, 10)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 190)
        Me.JalnorexLine17.TabIndex = 1982
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotLine
        Me.JalnorexLine18.Location = New System.Drawing.Point(845, 32)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine18.TabIndex = 1983
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotLine
        Me.JalnorexLine38.LineWidth = 2
        Me.JalnorexLine38.Location = New System.Drawing.Point(987, 1)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(2, 205)
        Me.JalnorexLine38.TabIndex = 2001
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotLine
        Me.JalnorexLine60.Location = New System.Drawing.Point(415, 74)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine60.TabIndex = 2000
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NGBorderSolidLine
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 155)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(987, 1)
        Me.JalnorexLine4.TabIndex = 1886
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NGBorderSolidLine
        Me.JalnorexLine66.Location = New System.Drawing.Point(0, 73)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(987, 1)
        Me.JalnorexLine66.TabIndex = 63
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NGBorderSolidLine
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 114)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(987, 1)
        Me.JalnorexLine1.TabIndex = 1885
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NGBorderSolidLine
        Me.JalnorexLine48.Location = New System.Drawing.Point(559, 32)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(428, 1)
        Me.JalnorexLine48.TabIndex = 1973
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotLine
        Me.JalnorexLine45.LineWidth = 2
        Me.JalnorexLine45.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(2, 240)
        Me.JalnorexLine45.TabIndex = 1998
        Me.JalnorexLine45.TabStop = False
        '
        'txtKazeiUriageShotokuName
        '
        Me.txtKazeiUriageShotokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageShotokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageShotokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKazeiUriageShotokuName.Location = New System.Drawing.Point(46, 23)
        Me.txtKazeiUriageShotokuName.MaxLength = 6
        Me.txtKazeiUriageShotokuName.Name = "txtKazeiUriageShotokuName"
        Me.txtKazeiUriageShotokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageShotokuName.Size = New System.Drawing.Size(73, 25)
        Me.txtKazeiUriageShotokuName.TabIndex = 12
        Me.txtKazeiUriageShotokuName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKazeiUriageShotokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lbl1001x3
        '
        appearance125.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance125.TextHAlignAsString = "Center"
        appearance125.TextVAlignAsString = "Bottom"
        Me.lbl1001x3.Appearance = appearance125
        Me.lbl1001x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl1001x3.JustifyFull = True
        Me.lbl1001x3.JustifyPaddingLeft = 100
        Me.lbl1001x3.JustifyPaddingRight = 100
        Me.lbl1001x3.Location = New System.Drawing.Point(703, 10)
        Me.lbl1001x3.Name = "lbl1001x3"
        Me.lbl1001x3.Size = New System.Drawing.Size(285, 18)
        Me.lbl1001x3.TabIndex = 1997
        Me.lbl1001x3.Text = "R1.10.1以後"
        '
        'lbl0930x3
        '
        appearance126.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance126.TextHAlignAsString = "Center"
        appearance126.TextVAlignAsString = "Bottom"
        Me.lbl0930x3.Appearance = appearance126
        Me.lbl0930x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl0930x3.JustifyFull = True
        Me.lbl0930x3.JustifyPaddingLeft = 30
        Me.lbl0930x3.JustifyPaddingRight = 30
        Me.lbl0930x3.Location = New System.Drawing.Point(562, 10)
        Me.lbl0930x3.Name = "lbl0930x3"
        Me.lbl0930x3.Size = New System.Drawing.Size(141, 18)
        Me.lbl0930x3.TabIndex = 1996
        Me.lbl0930x3.Text = "R1.9.30以前"
        '
        'lblFx3x1
        '
        appearance127.TextHAlignAsString = "Center"
        appearance127.TextVAlignAsString = "Bottom"
        Me.lblFx3x1.Appearance = appearance127
        Me.lblFx3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx3x1.JustifyFull = True
        Me.lblFx3x1.Location = New System.Drawing.Point(854, 32)
        Me.lblFx3x1.Name = "lblFx3x1"
        Me.lblFx3x1.Size = New System.Drawing.Size(129, 20)
        Me.lblFx3x1.TabIndex = 1995
        Me.lblFx3x1.Text = "うち標準税率"
        '
        'lblFx3x2
        '
        appearance128.TextHAlignAsString = "Right"
        appearance128.TextVAlignAsString = "Middle"
        Me.lblFx3x2.Appearance = appearance128
        Me.lblFx3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx3x2.Location = New System.Drawing.Point(883, 52)
        Me.lblFx3x2.Name = "lblFx3x2"
        Me.lblFx3x2.Size = New System.Drawing.Size(100, 20)
        Me.lblFx3x2.TabIndex = 1994
        Me.lblFx3x2.Text = "7.8％適用分"
        '
        'lblEx3x2
        '
        appearance129.TextHAlignAsString = "Right"
        appearance129.TextVAlignAsString = "Middle"
        Me.lblEx3x2.Appearance = appearance129
        Me.lblEx3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx3x2.Location = New System.Drawing.Point(740, 52)
        Me.lblEx3x2.Name = "lblEx3x2"
        Me.lblEx3x2.Size = New System.Drawing.Size(100, 20)
        Me.lblEx3x2.TabIndex = 1993
        Me.lblEx3x2.Text = "6.24％適用分"
        '
        'lblEx3x1
        '
        appearance130.TextHAlignAsString = "Center"
        appearance130.TextVAlignAsString = "Bottom"
        Me.lblEx3x1.Appearance = appearance130
        Me.lblEx3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx3x1.JustifyFull = True
        Me.lblEx3x1.Location = New System.Drawing.Point(711, 32)
        Me.lblEx3x1.Name = "lblEx3x1"
        Me.lblEx3x1.Size = New System.Drawing.Size(129, 20)
        Me.lblEx3x1.TabIndex = 1992
        Me.lblEx3x1.Text = "うち軽減税率"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotLine
        Me.JalnorexLine3.Location = New System.Drawing.Point(558, 9)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 190)
        Me.JalnorexLine3.TabIndex = 1981
        Me.JalnorexLine3.TabStop = False
        '
        'lblDx3x1
        '
        appearance131.TextHAlignAsString = "Center"
        appearance131.TextVAlignAsString = "Bottom"
        Me.lblDx3x1.Appearance = appearance131
        Me.lblDx3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx3x1.JustifyFull = True
        Me.lblDx3x1.Location = New System.Drawing.Point(567, 32)
        Me.lblDx3x1.Name = "lblDx3x1"
        Me.lblDx3x1.Size = New System.Drawing.Size(130, 20)
        Me.lblDx3x1.TabIndex = 1990
        Me.lblDx3x1.Text = "うち旧税率"
        '
        'lblDx3x2
        '
        appearance132.TextHAlignAsString = "Right"
        appearance132.TextVAlignAsString = "Middle"
        Me.lblDx3x2.Appearance = appearance132
        Me.lblDx3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx3x2.Location = New System.Drawing.Point(587, 52)
        Me.lblDx3x2.Name = "lblDx3x2"
        Me.lblDx3x2.Size = New System.Drawing.Size(110, 20)
        Me.lblDx3x2.TabIndex = 1991
        Me.lblDx3x2.Text = "6.3％適用分"
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine106.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NGBorderSolidLine
        Me.JalnorexLine106.LineWidth = 2
        Me.JalnorexLine106.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine106.TabIndex = 1878
        Me.JalnorexLine106.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NGBorderSolidLine
        Me.JalnorexLine10.Location = New System.Drawing.Point(559, 9)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(428, 1)
        Me.JalnorexLine10.TabIndex = 1975
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine158
        '
        Me.JalnorexLine158.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine158.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NGBorderSolidLine
        Me.JalnorexLine158.LineWidth = 2
        Me.JalnorexLine158.Location = New System.Drawing.Point(0, 196)
        Me.JalnorexLine158.Name = "JalnorexLine158"
        Me.JalnorexLine158.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine158.TabIndex = 38
        Me.JalnorexLine158.TabStop = False
        '
        'lblKazeiUriageKingaku5No
        '
        appearance133.TextHAlignAsString = "Center"
        appearance133.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku5No.Appearance = appearance133
        Me.lblKazeiUriageKingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku5No.Location = New System.Drawing.Point(397, 119)
        Me.lblKazeiUriageKingaku5No.Name = "lblKazeiUriageKingaku5No"
        Me.lblKazeiUriageKingaku5No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku5No.TabIndex = 11
        Me.lblKazeiUriageKingaku5No.Text = "⑤"
        '
        'lblHeaderShotokuName3x1
        '
        appearance134.TextHAlignAsString = "Left"
        appearance134.TextVAlignAsString = "Middle"
        Me.lblHeaderShotokuName3x1.Appearance = appearance134
        Me.lblHeaderShotokuName3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderShotokuName3x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderShotokuName3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderShotokuName3x1.Location = New System.Drawing.Point(5, 1)
        Me.lblHeaderShotokuName3x1.Name = "lblHeaderShotokuName3x1"
        Me.lblHeaderShotokuName3x1.Size = New System.Drawing.Size(58, 72)
        Me.lblHeaderShotokuName3x1.TabIndex = 1951
        Me.lblHeaderShotokuName3x1.Text = "(3)("
        '
        'lblKazeiUriageKingaku6No
        '
        appearance135.TextHAlignAsString = "Center"
        appearance135.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku6No.Appearance = appearance135
        Me.lblKazeiUriageKingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku6No.Location = New System.Drawing.Point(397, 160)
        Me.lblKazeiUriageKingaku6No.Name = "lblKazeiUriageKingaku6No"
        Me.lblKazeiUriageKingaku6No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku6No.TabIndex = 18
        Me.lblKazeiUriageKingaku6No.Text = "⑥"
        '
        'lblKazeiUriageKingaku4No
        '
        appearance136.TextHAlignAsString = "Center"
        appearance136.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku4No.Appearance = appearance136
        Me.lblKazeiUriageKingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku4No.Location = New System.Drawing.Point(397, 78)
        Me.lblKazeiUriageKingaku4No.Name = "lblKazeiUriageKingaku4No"
        Me.lblKazeiUriageKingaku4No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku4No.TabIndex = 33
        Me.lblKazeiUriageKingaku4No.Text = "④"
        '
        'txtKazeiUriageKingaku4
        '
        Me.txtKazeiUriageKingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKazeiUriageKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku4.Location = New System.Drawing.Point(418, 82)
        Me.txtKazeiUriageKingaku4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku4.Name = "txtKazeiUriageKingaku4"
        Me.txtKazeiUriageKingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku4.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku4.TabIndex = 13
        Me.txtKazeiUriageKingaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku4.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku6F
        '
        Me.txtKazeiUriageKingaku6F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku6F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku6F.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKazeiUriageKingaku6F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku6F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku6F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku6F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku6F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku6F.Location = New System.Drawing.Point(848, 164)
        Me.txtKazeiUriageKingaku6F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku6F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku6F.Name = "txtKazeiUriageKingaku6F"
        Me.txtKazeiUriageKingaku6F.ReadOnly = True
        Me.txtKazeiUriageKingaku6F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku6F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku6F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku6F.TabIndex = 24
        Me.txtKazeiUriageKingaku6F.TabStop = False
        Me.txtKazeiUriageKingaku6F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku6F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku5
        '
        Me.txtKazeiUriageKingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKazeiUriageKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku5.Location = New System.Drawing.Point(418, 123)
        Me.txtKazeiUriageKingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku5.Name = "txtKazeiUriageKingaku5"
        Me.txtKazeiUriageKingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku5.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku5.TabIndex = 17
        Me.txtKazeiUriageKingaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku5.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku6
        '
        Me.txtKazeiUriageKingaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKazeiUriageKingaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku6.Location = New System.Drawing.Point(418, 164)
        Me.txtKazeiUriageKingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku6.Name = "txtKazeiUriageKingaku6"
        Me.txtKazeiUriageKingaku6.ReadOnly = True
        Me.txtKazeiUriageKingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku6.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku6.TabIndex = 21
        Me.txtKazeiUriageKingaku6.TabStop = False
        Me.txtKazeiUriageKingaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku6.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiUriageKingaku4
        '
        appearance137.TextHAlignAsString = "Left"
        appearance137.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku4.Appearance = appearance137
        Me.lblKazeiUriageKingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku4.Location = New System.Drawing.Point(17, 74)
        Me.lblKazeiUriageKingaku4.Name = "lblKazeiUriageKingaku4"
        Me.lblKazeiUriageKingaku4.Size = New System.Drawing.Size(252, 42)
        Me.lblKazeiUriageKingaku4.TabIndex = 1780
        Me.lblKazeiUriageKingaku4.Text = "損益計算書の収入金額"
        '
        'lblKazeiUriageKingaku5
        '
        appearance138.TextHAlignAsString = "Left"
        appearance138.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku5.Appearance = appearance138
        Me.lblKazeiUriageKingaku5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku5.Location = New System.Drawing.Point(17, 115)
        Me.lblKazeiUriageKingaku5.Name = "lblKazeiUriageKingaku5"
        Me.lblKazeiUriageKingaku5.Size = New System.Drawing.Size(279, 42)
        Me.lblKazeiUriageKingaku5.TabIndex = 1780
        Me.lblKazeiUriageKingaku5.Text = "④のうち、課税売上げにならないもの"
        '
        'lblKazeiUriageKingaku6
        '
        appearance139.TextHAlignAsString = "Left"
        appearance139.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku6.Appearance = appearance139
        Me.lblKazeiUriageKingaku6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku6.Location = New System.Drawing.Point(17, 156)
        Me.lblKazeiUriageKingaku6.Name = "lblKazeiUriageKingaku6"
        Me.lblKazeiUriageKingaku6.Size = New System.Drawing.Size(244, 41)
        Me.lblKazeiUriageKingaku6.TabIndex = 1780
        Me.lblKazeiUriageKingaku6.Text = "差引課税売上高（④－⑤）"
        '
        'lblHeaderShotokuName3x2
        '
        appearance140.TextHAlignAsString = "Left"
        appearance140.TextVAlignAsString = "Middle"
        Me.lblHeaderShotokuName3x2.Appearance = appearance140
        Me.lblHeaderShotokuName3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderShotokuName3x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderShotokuName3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderShotokuName3x2.Location = New System.Drawing.Point(124, 1)
        Me.lblHeaderShotokuName3x2.Name = "lblHeaderShotokuName3x2"
        Me.lblHeaderShotokuName3x2.Size = New System.Drawing.Size(184, 72)
        Me.lblHeaderShotokuName3x2.TabIndex = 1874
        Me.lblHeaderShotokuName3x2.Text = "）所得に係る課税売上高"
        '
        'lblHeaderKingaku3
        '
        appearance141.TextHAlignAsString = "Center"
        appearance141.TextVAlignAsString = "Middle"
        Me.lblHeaderKingaku3.Appearance = appearance141
        Me.lblHeaderKingaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingaku3.JustifyFull = True
        Me.lblHeaderKingaku3.JustifyPaddingLeft = 40
        Me.lblHeaderKingaku3.JustifyPaddingRight = 40
        Me.lblHeaderKingaku3.Location = New System.Drawing.Point(394, 0)
        Me.lblHeaderKingaku3.Name = "lblHeaderKingaku3"
        Me.lblHeaderKingaku3.Size = New System.Drawing.Size(165, 75)
        Me.lblHeaderKingaku3.TabIndex = 1889
        Me.lblHeaderKingaku3.Text = "金額"
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.pnlInput3)
        Me.pnlBase.Controls.Add(Me.pnlInput2)
        Me.pnlBase.Controls.Add(Me.pnlInput5)
        Me.pnlBase.Controls.Add(Me.pnlInput6)
        Me.pnlBase.Controls.Add(Me.pnlInput4)
        Me.pnlBase.Controls.Add(Me.pnlInput1)
        Me.pnlBase.Location = New System.Drawing.Point(4, 64)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(842, 442)
        Me.pnlBase.TabIndex = 74
        '
        'txtKazeiUriageKingaku5E
        '
        Me.txtKazeiUriageKingaku5E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku5E.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKazeiUriageKingaku5E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku5E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku5E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    End Sub

End Class
