Partial Public Class frmShzVR060KazeiJigyo
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine194
        '
        Me.JalnorexLine194.Location = New System.Drawing.Point(316, 2)
        Me.JalnorexLine194.Name = "JalnorexLine194"
        Me.JalnorexLine194.Size = New System.Drawing.Size(1, 113)
        Me.JalnorexLine194.TabIndex = 76
        Me.JalnorexLine194.TabStop = False
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine87.LineWidth = 2
        Me.JalnorexLine87.Location = New System.Drawing.Point(889, 112)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLine87.Size = New System.Drawing.Size(143, 2)
        Me.JalnorexLine87.TabIndex = 2018
        Me.JalnorexLine87.TabStop = False
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine88.LineWidth = 2
        Me.JalnorexLine88.Location = New System.Drawing.Point(889, 72)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLine88.Size = New System.Drawing.Size(143, 2)
        Me.JalnorexLine88.TabIndex = 2017
        Me.JalnorexLine88.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine72.LineWidth = 2
        Me.JalnorexLine72.Location = New System.Drawing.Point(459, 112)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLine72.Size = New System.Drawing.Size(286, 2)
        Me.JalnorexLine72.TabIndex = 2016
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine71.LineWidth = 2
        Me.JalnorexLine71.Location = New System.Drawing.Point(459, 72)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLine71.Size = New System.Drawing.Size(286, 2)
        Me.JalnorexLine71.TabIndex = 2015
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine37.LineWidth = 2
        Me.JalnorexLine37.Location = New System.Drawing.Point(888, 73)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine37.TabIndex = 2013
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine38.LineWidth = 2
        Me.JalnorexLine38.Location = New System.Drawing.Point(1031, 73)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine38.TabIndex = 2014
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine36.LineWidth = 2
        Me.JalnorexLine36.Location = New System.Drawing.Point(744, 73)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine36.TabIndex = 2013
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine192
        '
        Me.JalnorexLine192.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine192.Location = New System.Drawing.Point(459, 2)
        Me.JalnorexLine192.Name = "JalnorexLine192"
        Me.JalnorexLine192.Size = New System.Drawing.Size(1, 69)
        Me.JalnorexLine192.TabIndex = 902
        Me.JalnorexLine192.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(459, 73)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine34.TabIndex = 2012
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine105.Location = New System.Drawing.Point(1032, 10)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(1, 105)
        Me.JalnorexLine105.TabIndex = 1260
        Me.JalnorexLine105.TabStop = False
        '
        'JalnorexLine196
        '
        Me.JalnorexLine196.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine196.LineWidth = 2
        Me.JalnorexLine196.Location = New System.Drawing.Point(1176, 0)
        Me.JalnorexLine196.Name = "JalnorexLine196"
        Me.JalnorexLine196.Size = New System.Drawing.Size(2, 115)
        Me.JalnorexLine196.TabIndex = 70
        Me.JalnorexLine196.TabStop = False
        '
        'JalnorexLine108
        '
        Me.JalnorexLine108.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine108.LineType = Framework.UI.JalnorexLine.LineTypes.SolidGray
        Me.JalnorexLine108.Location = New System.Drawing.Point(1033, 87)
        Me.JalnorexLine108.Name = "JalnorexLine108"
        Me.JalnorexLine108.Size = New System.Drawing.Size(145, 26)
        Me.JalnorexLine108.TabIndex = 1262
        Me.JalnorexLine108.TabStop = False
        '
        'lblYenG
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblYenG.Appearance = Appearance23
        Me.lblYenG.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenG.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenG.Location = New System.Drawing.Point(1159, 74)
        Me.lblYenG.Name = "lblYenG"
        Me.lblYenG.Size = New System.Drawing.Size(16, 15)
        Me.lblYenG.TabIndex = 1263
        Me.lblYenG.Text = "円"
        '
        'JalnorexLine190
        '
        Me.JalnorexLine190.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine190.Location = New System.Drawing.Point(745, 10)
        Me.JalnorexLine190.Name = "JalnorexLine190"
        Me.JalnorexLine190.Size = New System.Drawing.Size(1, 105)
        Me.JalnorexLine190.TabIndex = 904
        Me.JalnorexLine190.TabStop = False
        '
        'JalnorexLine117
        '
        Me.JalnorexLine117.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine117.Location = New System.Drawing.Point(888, 10)
        Me.JalnorexLine117.Name = "JalnorexLine117"
        Me.JalnorexLine117.Size = New System.Drawing.Size(1, 105)
        Me.JalnorexLine117.TabIndex = 1198
        Me.JalnorexLine117.TabStop = False
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine106.LineType = Framework.UI.JalnorexLine.LineTypes.SolidGray
        Me.JalnorexLine106.Location = New System.Drawing.Point(743, 87)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(146, 26)
        Me.JalnorexLine106.TabIndex = 1261
        Me.JalnorexLine106.TabStop = False
        '
        'lblYenE
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblYenE.Appearance = Appearance24
        Me.lblYenE.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenE.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenE.Location = New System.Drawing.Point(871, 74)
        Me.lblYenE.Name = "lblYenE"
        Me.lblYenE.Size = New System.Drawing.Size(16, 15)
        Me.lblYenE.TabIndex = 915
        Me.lblYenE.Text = "円"
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine104.LineType = Framework.UI.JalnorexLine.LineTypes.SolidGray
        Me.JalnorexLine104.Location = New System.Drawing.Point(1031, 11)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(145, 40)
        Me.JalnorexLine104.TabIndex = 1259
        Me.JalnorexLine104.TabStop = False
        '
        'lblInput1Gx1
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblInput1Gx1.Appearance = Appearance25
        Me.lblInput1Gx1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Gx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Gx1.Location = New System.Drawing.Point(1034, 52)
        Me.lblInput1Gx1.Name = "lblInput1Gx1"
        Me.lblInput1Gx1.Size = New System.Drawing.Size(137, 17)
        Me.lblInput1Gx1.TabIndex = 1258
        Me.lblInput1Gx1.Text = "Ｇ"
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine101.LineWidth = 2
        Me.JalnorexLine101.Location = New System.Drawing.Point(0, 113)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(1176, 2)
        Me.JalnorexLine101.TabIndex = 1256
        Me.JalnorexLine101.TabStop = False
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine102.Location = New System.Drawing.Point(603, 9)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(573, 1)
        Me.JalnorexLine102.TabIndex = 1253
        Me.JalnorexLine102.TabStop = False
        '
        'lblInput1Ax2
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Bottom"
        Me.lblInput1Ax2.Appearance = Appearance39
        Me.lblInput1Ax2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Ax2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Ax2.Location = New System.Drawing.Point(174, 53)
        Me.lblInput1Ax2.Name = "lblInput1Ax2"
        Me.lblInput1Ax2.Size = New System.Drawing.Size(142, 16)
        Me.lblInput1Ax2.TabIndex = 917
        Me.lblInput1Ax2.Text = "Ａ"
        '
        'lblInput1Ax1
        '
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblInput1Ax1.Appearance = Appearance26
        Me.lblInput1Ax1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Ax1.JustifyFull = True
        Me.lblInput1Ax1.JustifyPaddingLeft = 20
        Me.lblInput1Ax1.JustifyPaddingRight = 20
        Me.lblInput1Ax1.Location = New System.Drawing.Point(174, 18)
        Me.lblInput1Ax1.Name = "lblInput1Ax1"
        Me.lblInput1Ax1.Size = New System.Drawing.Size(142, 19)
        Me.lblInput1Ax1.TabIndex = 916
        Me.lblInput1Ax1.Text = "決算額"
        '
        'lblInput1Kamoku
        '
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblInput1Kamoku.Appearance = Appearance27
        Me.lblInput1Kamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Kamoku.JustifyFull = True
        Me.lblInput1Kamoku.JustifyPaddingLeft = 30
        Me.lblInput1Kamoku.JustifyPaddingRight = 30
        Me.lblInput1Kamoku.Location = New System.Drawing.Point(2, 3)
        Me.lblInput1Kamoku.Name = "lblInput1Kamoku"
        Me.lblInput1Kamoku.Size = New System.Drawing.Size(171, 65)
        Me.lblInput1Kamoku.TabIndex = 901
        Me.lblInput1Kamoku.Text = "科目"
        '
        'lblInput1Cx2
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblInput1Cx2.Appearance = Appearance28
        Me.lblInput1Cx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Cx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Cx2.Location = New System.Drawing.Point(460, 33)
        Me.lblInput1Cx2.Name = "lblInput1Cx2"
        Me.lblInput1Cx2.Size = New System.Drawing.Size(142, 16)
        Me.lblInput1Cx2.TabIndex = 1237
        Me.lblInput1Cx2.Text = "（Ａ－Ｂ）"
        '
        'lblInput1Cx3
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblInput1Cx3.Appearance = Appearance29
        Me.lblInput1Cx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Cx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Cx3.Location = New System.Drawing.Point(460, 53)
        Me.lblInput1Cx3.Name = "lblInput1Cx3"
        Me.lblInput1Cx3.Size = New System.Drawing.Size(142, 16)
        Me.lblInput1Cx3.TabIndex = 1236
        Me.lblInput1Cx3.Text = "Ｃ"
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine107.LineWidth = 2
        Me.JalnorexLine107.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(1176, 2)
        Me.JalnorexLine107.TabIndex = 68
        Me.JalnorexLine107.TabStop = False
        '
        'lblInput1Bx2
        '
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance30.TextHAlignAsString = "Left"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblInput1Bx2.Appearance = Appearance30
        Me.lblInput1Bx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Bx2.Location = New System.Drawing.Point(316, 33)
        Me.lblInput1Bx2.Name = "lblInput1Bx2"
        Me.lblInput1Bx2.Size = New System.Drawing.Size(108, 23)
        Me.lblInput1Bx2.TabIndex = 920
        Me.lblInput1Bx2.Text = "ならないもの"
        '
        'lblInput1Fx2
        '
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblInput1Fx2.Appearance = Appearance31
        Me.lblInput1Fx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Fx2.JustifyFull = True
        Me.lblInput1Fx2.JustifyPaddingLeft = 20
        Me.lblInput1Fx2.JustifyPaddingRight = 17
        Me.lblInput1Fx2.Location = New System.Drawing.Point(890, 32)
        Me.lblInput1Fx2.Name = "lblInput1Fx2"
        Me.lblInput1Fx2.Size = New System.Drawing.Size(140, 23)
        Me.lblInput1Fx2.TabIndex = 1205
        Me.lblInput1Fx2.Text = "7.8％適用分"
        '
        'txtJigyoKazei1F
        '
        Me.txtJigyoKazei1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei1F.ClearAction = GrapeCity.Win.Input.ClearAction.DoEditEmpty
        Me.txtJigyoKazei1F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei1F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei1F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei1F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei1F.Location = New System.Drawing.Point(891, 87)
        Me.txtJigyoKazei1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei1F.Name = "txtJigyoKazei1F"
        Me.txtJigyoKazei1F.ReadOnly = True
        Me.txtJigyoKazei1F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei1F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei1F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei1F.TabIndex = 4
        Me.txtJigyoKazei1F.TabStop = False
        Me.txtJigyoKazei1F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtJigyoKazei1F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei1F.Value = Nothing
        '
        'lblInput1Fx3
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblInput1Fx3.Appearance = Appearance32
        Me.lblInput1Fx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Fx3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Fx3.Location = New System.Drawing.Point(890, 52)
        Me.lblInput1Fx3.Name = "lblInput1Fx3"
        Me.lblInput1Fx3.Size = New System.Drawing.Size(137, 17)
        Me.lblInput1Fx3.TabIndex = 1206
        Me.lblInput1Fx3.Text = "Ｆ"
        '
        'lblInput1Fx1
        '
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Bottom"
        Me.lblInput1Fx1.Appearance = Appearance33
        Me.lblInput1Fx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Fx1.JustifyFull = True
        Me.lblInput1Fx1.JustifyPaddingLeft = 17
        Me.lblInput1Fx1.JustifyPaddingRight = 17
        Me.lblInput1Fx1.Location = New System.Drawing.Point(890, 11)
        Me.lblInput1Fx1.Name = "lblInput1Fx1"
        Me.lblInput1Fx1.Size = New System.Drawing.Size(140, 23)
        Me.lblInput1Fx1.TabIndex = 1204
        Me.lblInput1Fx1.Text = "うち標準税率"
        '
        'lblYenF
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblYenF.Appearance = Appearance34
        Me.lblYenF.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenF.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenF.Location = New System.Drawing.Point(1015, 74)
        Me.lblYenF.Name = "lblYenF"
        Me.lblYenF.Size = New System.Drawing.Size(16, 15)
        Me.lblYenF.TabIndex = 1203
        Me.lblYenF.Text = "円"
        '
        'lblInput1Dx2
        '
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance35.TextHAlignAsString = "Left"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblInput1Dx2.Appearance = Appearance35
        Me.lblInput1Dx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Dx2.JustifyFull = True
        Me.lblInput1Dx2.JustifyPaddingLeft = 20
        Me.lblInput1Dx2.JustifyPaddingRight = 17
        Me.lblInput1Dx2.Location = New System.Drawing.Point(605, 32)
        Me.lblInput1Dx2.Name = "lblInput1Dx2"
        Me.lblInput1Dx2.Size = New System.Drawing.Size(140, 23)
        Me.lblInput1Dx2.TabIndex = 928
        Me.lblInput1Dx2.Text = "6.24％適用分"
        '
        'txtJigyoKazei1D
        '
        Me.txtJigyoKazei1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei1D.ClearAction = GrapeCity.Win.Input.ClearAction.DoEditEmpty
        Me.txtJigyoKazei1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei1D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei1D.Location = New System.Drawing.Point(606, 87)
        Me.txtJigyoKazei1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei1D.Name = "txtJigyoKazei1D"
        Me.txtJigyoKazei1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei1D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei1D.TabIndex = 3
        Me.txtJigyoKazei1D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtJigyoKazei1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei1D.Value = Nothing
        '
        'txtJigyoKazei1C
        '
        Me.txtJigyoKazei1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei1C.ClearAction = GrapeCity.Win.Input.ClearAction.DoEditEmpty
        Me.txtJigyoKazei1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei1C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei1C.Location = New System.Drawing.Point(462, 87)
        Me.txtJigyoKazei1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei1C.Name = "txtJigyoKazei1C"
        Me.txtJigyoKazei1C.ReadOnly = True
        Me.txtJigyoKazei1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei1C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei1C.TabIndex = 2
        Me.txtJigyoKazei1C.TabStop = False
        Me.txtJigyoKazei1C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtJigyoKazei1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei1C.Value = Nothing
        '
        'txtJigyoKazei1B
        '
        Me.txtJigyoKazei1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei1B.ClearAction = GrapeCity.Win.Input.ClearAction.DoEditEmpty
        Me.txtJigyoKazei1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei1B.Location = New System.Drawing.Point(319, 87)
        Me.txtJigyoKazei1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei1B.Name = "txtJigyoKazei1B"
        Me.txtJigyoKazei1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei1B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei1B.TabIndex = 1
        Me.txtJigyoKazei1B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtJigyoKazei1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei1B.Value = Nothing
        '
        'txtJigyoKazei1A
        '
        Me.txtJigyoKazei1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei1A.ClearAction = GrapeCity.Win.Input.ClearAction.DoEditEmpty
        Me.txtJigyoKazei1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei1A.Location = New System.Drawing.Point(176, 87)
        Me.txtJigyoKazei1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei1A.Name = "txtJigyoKazei1A"
        Me.txtJigyoKazei1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei1A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei1A.TabIndex = 0
        Me.txtJigyoKazei1A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtJigyoKazei1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei1A.Value = Nothing
        '
        'lblInput1Ex1
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblInput1Ex1.Appearance = Appearance36
        Me.lblInput1Ex1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Ex1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Ex1.Location = New System.Drawing.Point(748, 52)
        Me.lblInput1Ex1.Name = "lblInput1Ex1"
        Me.lblInput1Ex1.Size = New System.Drawing.Size(137, 17)
        Me.lblInput1Ex1.TabIndex = 929
        Me.lblInput1Ex1.Text = "Ｅ"
        '
        'lblInput1Dx1
        '
        Appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Bottom"
        Me.lblInput1Dx1.Appearance = Appearance37
        Me.lblInput1Dx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Dx1.JustifyFull = True
        Me.lblInput1Dx1.JustifyPaddingLeft = 17
        Me.lblInput1Dx1.JustifyPaddingRight = 17
        Me.lblInput1Dx1.Location = New System.Drawing.Point(605, 11)
        Me.lblInput1Dx1.Name = "lblInput1Dx1"
        Me.lblInput1Dx1.Size = New System.Drawing.Size(140, 23)
        Me.lblInput1Dx1.TabIndex = 927
        Me.lblInput1Dx1.Text = "うち軽減税率"
        '
        'lblInput1Dx3
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblInput1Dx3.Appearance = Appearance38
        Me.lblInput1Dx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Dx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Dx3.Location = New System.Drawing.Point(605, 52)
        Me.lblInput1Dx3.Name = "lblInput1Dx3"
        Me.lblInput1Dx3.Size = New System.Drawing.Size(137, 17)
        Me.lblInput1Dx3.TabIndex = 924
        Me.lblInput1Dx3.Text = "Ｄ"
        '
        'lblInput1Cx1
        '
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblInput1Cx1.Appearance = Appearance40
        Me.lblInput1Cx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Cx1.Location = New System.Drawing.Point(460, 12)
        Me.lblInput1Cx1.Name = "lblInput1Cx1"
    End Sub
End Class
