Partial Class frmShz8PerKazeiKeisanJigyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei20E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei20D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei20C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei20B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei20A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei20x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei20x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei19E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei19D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei19C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei19B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei19A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei19x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei19x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine62)
        Me.pnlMain.Controls.Add(Me.JalnorexLine61)
        Me.pnlMain.Controls.Add(Me.JalnorexLine60)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei18B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei18A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei18x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei18x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei17E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei17D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei17C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine59)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei17A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei17x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei17x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei16E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei16D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei16C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine58)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei16A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei16x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei16x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine57)
        Me.pnlMain.Controls.Add(Me.JalnorexLine56)
        Me.pnlMain.Controls.Add(Me.JalnorexLine55)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei15B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei15A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei15x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei15x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei14E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei14D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei14C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei14B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei14A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei14x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei14x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei13E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei13D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei13C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei13B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei13A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei13x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei13x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei12E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei12D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei12C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei12B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei12A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei12x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei12x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei11E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei11D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei11C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei11B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei11A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei11x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei11x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei10E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei10D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei10C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine54)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei10A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei10x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei10x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei9E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei9D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei9C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei9B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei9A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei9x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei9x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei8E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei8D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei8C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei8B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei8A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei8x2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine53)
        Me.pnlMain.Controls.Add(Me.JalnorexLine52)
        Me.pnlMain.Controls.Add(Me.JalnorexLine51)
        Me.pnlMain.Controls.Add(Me.JalnorexLine50)
        Me.pnlMain.Controls.Add(Me.JalnorexLine49)
        Me.pnlMain.Controls.Add(Me.JalnorexLine48)
        Me.pnlMain.Controls.Add(Me.JalnorexLine47)
        Me.pnlMain.Controls.Add(Me.JalnorexLine46)
        Me.pnlMain.Controls.Add(Me.JalnorexLine45)
        Me.pnlMain.Controls.Add(Me.JalnorexLine44)
        Me.pnlMain.Controls.Add(Me.JalnorexLine43)
        Me.pnlMain.Controls.Add(Me.JalnorexLine42)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei8x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine41)
        Me.pnlMain.Controls.Add(Me.JalnorexLine40)
        Me.pnlMain.Controls.Add(Me.JalnorexLine39)
        Me.pnlMain.Controls.Add(Me.JalnorexLine38)
        Me.pnlMain.Controls.Add(Me.JalnorexLine37)
        Me.pnlMain.Controls.Add(Me.JalnorexLine36)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei7A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei7x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei7x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine35)
        Me.pnlMain.Controls.Add(Me.JalnorexLine34)
        Me.pnlMain.Controls.Add(Me.JalnorexLine33)
        Me.pnlMain.Controls.Add(Me.JalnorexLine32)
        Me.pnlMain.Controls.Add(Me.JalnorexLine31)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei6A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine30)
        Me.pnlMain.Controls.Add(Me.JalnorexLine29)
        Me.pnlMain.Controls.Add(Me.JalnorexLine28)
        Me.pnlMain.Controls.Add(Me.JalnorexLine27)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei5A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine26)
        Me.pnlMain.Controls.Add(Me.JalnorexLine25)
        Me.pnlMain.Controls.Add(Me.JalnorexLine24)
        Me.pnlMain.Controls.Add(Me.JalnorexLine23)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei4A)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei3E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei3D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei3C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei3B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei3A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine22)
        Me.pnlMain.Controls.Add(Me.JalnorexLine21)
        Me.pnlMain.Controls.Add(Me.JalnorexLine20)
        Me.pnlMain.Controls.Add(Me.JalnorexLine19)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei1E)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei1D)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei1C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei1B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei1A)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei2A)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei6x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei5x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei4x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei3x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei2x2)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei6x1)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei5x1)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei4x1)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei3x1)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei2x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.JalnorexLine4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine2)
        Me.pnlMain.Controls.Add(Me.lblEx1)
        Me.pnlMain.Controls.Add(Me.lblEx2)
        Me.pnlMain.Controls.Add(Me.lblDx2)
        Me.pnlMain.Controls.Add(Me.lblDx1)
        Me.pnlMain.Controls.Add(Me.lblCx2)
        Me.pnlMain.Controls.Add(Me.lblCx1)
        Me.pnlMain.Controls.Add(Me.lblBx3)
        Me.pnlMain.Controls.Add(Me.lblBx2)
        Me.pnlMain.Controls.Add(Me.lblBx1)
        Me.pnlMain.Controls.Add(Me.lblAx1)
        Me.pnlMain.Controls.Add(Me.lblKamoku)
        Me.pnlMain.Controls.Add(Me.lblYen5)
        Me.pnlMain.Controls.Add(Me.lblYen4)
        Me.pnlMain.Controls.Add(Me.lblYen3)
        Me.pnlMain.Controls.Add(Me.lblYen2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine1)
        Me.pnlMain.Controls.Add(Me.lblYen1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine16)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei1x2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine15)
        Me.pnlMain.Controls.Add(Me.JalnorexLine14)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazeiName25)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.lblUriageGenka)
        Me.pnlMain.Controls.Add(Me.JalnorexLine11)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei1x3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.JalnorexLine7)
        Me.pnlMain.Controls.Add(Me.JalnorexLine6)
        Me.pnlMain.Controls.Add(Me.JalnorexLine5)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazei1x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.JalnorexLine10)
        Me.pnlMain.Controls.Add(Me.JalnorexLine85)
        Me.pnlMain.Location = New System.Drawing.Point(4, 64)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(842, 440)
        Me.pnlMain.TabIndex = 0
        '
        'lblEx3
        '
        appearance157.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance157.TextHAlignAsString = "Center"
        appearance157.TextVAlignAsString = "Middle"
        Me.lblEx3.Appearance = appearance157
        Me.lblEx3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx3.JustifyFull = True
        Me.lblEx3.JustifyPaddingLeft = 65
        Me.lblEx3.JustifyPaddingRight = 32
        Me.lblEx3.Location = New System.Drawing.Point(746, 41)
        Me.lblEx3.Name = "lblEx3"
        Me.lblEx3.Size = New System.Drawing.Size(142, 23)
        Me.lblEx3.TabIndex = 928
        Me.lblEx3.Text = "適用分"
        '
        'lblDx3
        '
        appearance159.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance159.TextHAlignAsString = "Center"
        appearance159.TextVAlignAsString = "Middle"
        Me.lblDx3.Appearance = appearance159
        Me.lblDx3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx3.JustifyFull = True
        Me.lblDx3.JustifyPaddingLeft = 65
        Me.lblDx3.JustifyPaddingRight = 35
        Me.lblDx3.Location = New System.Drawing.Point(603, 41)
        Me.lblDx3.Name = "lblDx3"
        Me.lblDx3.Size = New System.Drawing.Size(142, 23)
        Me.lblDx3.TabIndex = 926
        Me.lblDx3.Text = "適用分"
        '
        'lblBx4
        '
        appearance161.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance161.TextHAlignAsString = "Center"
        appearance161.TextVAlignAsString = "Middle"
        Me.lblBx4.Appearance = appearance161
        Me.lblBx4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBx4.JustifyFull = True
        Me.lblBx4.JustifyPaddingLeft = 33
        Me.lblBx4.JustifyPaddingRight = 45
        Me.lblBx4.Location = New System.Drawing.Point(317, 48)
        Me.lblBx4.Name = "lblBx4"
        Me.lblBx4.Size = New System.Drawing.Size(142, 15)
        Me.lblBx4.TabIndex = 921
        Me.lblBx4.Text = "らないもの"
        '
        'lblAx2
        '
        appearance163.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance163.TextHAlignAsString = "Center"
        appearance163.TextVAlignAsString = "Middle"
        Me.lblAx2.Appearance = appearance163
        Me.lblAx2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAx2.JustifyFull = True
        Me.lblAx2.JustifyPaddingLeft = 30
        Me.lblAx2.JustifyPaddingRight = 30
        Me.lblAx2.Location = New System.Drawing.Point(174, 18)
        Me.lblAx2.Name = "lblAx2"
        Me.lblAx2.Size = New System.Drawing.Size(142, 46)
        Me.lblAx2.TabIndex = 916
        Me.lblAx2.Text = "決算額"
        '
        'lblKeihi
        '
        Me.lblKeihi.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeihi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeihi.IsVertical = True
        Me.lblKeihi.Location = New System.Drawing.Point(7, 355)
        Me.lblKeihi.Name = "lblKeihi"
        Me.lblKeihi.Size = New System.Drawing.Size(15, 1021)
        Me.lblKeihi.TabIndex = 1197
        Me.lblKeihi.TabStop = False
        Me.lblKeihi.Text = "経　　　　　　　　　　　　　　　　　　　　　　　　　　　　　費"
        Me.lblKeihi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine84.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RE
        Me.JalnorexLine84.Location = New System.Drawing.Point(746, 1380)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine84.TabIndex = 1196
        Me.JalnorexLine84.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine83.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RE
        Me.JalnorexLine83.Location = New System.Drawing.Point(603, 1380)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine83.TabIndex = 1195
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine82.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RE
        Me.JalnorexLine82.Location = New System.Drawing.Point(460, 1380)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine82.TabIndex = 1194
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine81.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RE
        Me.JalnorexLine81.Location = New System.Drawing.Point(317, 1380)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine81.TabIndex = 1193
        Me.JalnorexLine81.TabStop = False
        '
        'txtJigyoKazei33A
        '
        Me.txtJigyoKazei33A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei33A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei33A.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithVoid
        Me.txtJigyoKazei33A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei33A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei33A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei33A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei33A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei33A.Location = New System.Drawing.Point(176, 1388)
        Me.txtJigyoKazei33A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei33A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei33A.Name = "txtJigyoKazei33A"
        Me.txtJigyoKazei33A.ReadOnly = True
        Me.txtJigyoKazei33A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei33A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei33A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei33A.TabIndex = 131
        Me.txtJigyoKazei33A.TabStop = False
        Me.txtJigyoKazei33A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei33A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei33A.Value = Nothing
        '
        'lblJigyoKazei33x3
        '
        Me.lblJigyoKazei33x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei33x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei33x3.IsEllipse = True
        Me.lblJigyoKazei33x3.Location = New System.Drawing.Point(156, 1394)
        Me.lblJigyoKazei33x3.Name = "lblJigyoKazei33x3"
        Me.lblJigyoKazei33x3.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei33x3.TabIndex = 1191
        Me.lblJigyoKazei33x3.TabStop = False
        Me.lblJigyoKazei33x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei33x2
        '
        appearance165.TextHAlignAsString = "Center"
        appearance165.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei33x2.Appearance = appearance165
        Me.lblJigyoKazei33x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei33x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei33x2.Location = New System.Drawing.Point(152, 1380)
        Me.lblJigyoKazei33x2.Name = "lblJigyoKazei33x2"
        Me.lblJigyoKazei33x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei33x2.TabIndex = 1190
        Me.lblJigyoKazei33x2.Text = "33"
        '
        'lblJigyoKazei33x1
        '
        appearance167.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance167.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei33x1.Appearance = appearance167
        Me.lblJigyoKazei33x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei33x1.JustifyFull = True
        Me.lblJigyoKazei33x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei33x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei33x1.Location = New System.Drawing.Point(2, 1380)
        Me.lblJigyoKazei33x1.Name = "lblJigyoKazei33x1"
        Me.lblJigyoKazei33x1.Size = New System.Drawing.Size(149, 40)
        Me.lblJigyoKazei33x1.TabIndex = 1189
        Me.lblJigyoKazei33x1.Text = "差引金額"
        '
        'txtJigyoKazei32E
        '
        Me.txtJigyoKazei32E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32E.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithVoid
        Me.txtJigyoKazei32E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei32E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei32E.Location = New System.Drawing.Point(748, 1346)
        Me.txtJigyoKazei32E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32E.Name = "txtJigyoKazei32E"
        Me.txtJigyoKazei32E.ReadOnly = True
        Me.txtJigyoKazei32E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei32E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei32E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32E.TabIndex = 130
        Me.txtJigyoKazei32E.TabStop = False
        Me.txtJigyoKazei32E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei32E.Value = Nothing
        '
        'txtJigyoKazei32D
        '
        Me.txtJigyoKazei32D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32D.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithVoid
        Me.txtJigyoKazei32D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei32D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei32D.Location = New System.Drawing.Point(605, 1346)
        Me.txtJigyoKazei32D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32D.Name = "txtJigyoKazei32D"
        Me.txtJigyoKazei32D.ReadOnly = True
        Me.txtJigyoKazei32D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei32D.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei32D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32D.TabIndex = 129
        Me.txtJigyoKazei32D.TabStop = False
        Me.txtJigyoKazei32D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei32D.Value = Nothing
        '
        'txtJigyoKazei32C
        '
        Me.txtJigyoKazei32C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32C.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithVoid
        Me.txtJigyoKazei32C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei32C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei32C.Location = New System.Drawing.Point(462, 1346)
        Me.txtJigyoKazei32C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32C.Name = "txtJigyoKazei32C"
        Me.txtJigyoKazei32C.ReadOnly = True
        Me.txtJigyoKazei32C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei32C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei32C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32C.TabIndex = 128
        Me.txtJigyoKazei32C.TabStop = False
        Me.txtJigyoKazei32C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei32C.Value = Nothing
        '
        'txtJigyoKazei32B
        '
        Me.txtJigyoKazei32B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32B.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithVoid
        Me.txtJigyoKazei32B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei32B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei32B.Location = New System.Drawing.Point(319, 1346)
        Me.txtJigyoKazei32B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32B.Name = "txtJigyoKazei32B"
        Me.txtJigyoKazei32B.ReadOnly = True
        Me.txtJigyoKazei32B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei32B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei32B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32B.TabIndex = 127
        Me.txtJigyoKazei32B.TabStop = False
        Me.txtJigyoKazei32B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei32B.Value = Nothing
        '
        'txtJigyoKazei32A
        '
        Me.txtJigyoKazei32A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32A.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithVoid
        Me.txtJigyoKazei32A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    End Sub
End Class
