Partial Public Class frmShzVR060KazeiJigyo
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei28F)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei27F)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei26F)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei25F)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine94)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei23F)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine95)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei21F)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei20F)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei19F)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine92)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei17F)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei16F)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine93)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei14F)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei13F)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei12F)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei11F)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei10F)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei9F)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei8F)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei3F)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine91)
        Me.pnlInput2.Controls.Add(Me.lblInput2Fx2)
        Me.pnlInput2.Controls.Add(Me.lblInput2Fx1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine86)
        Me.pnlInput2.Controls.Add(Me.lblInput2Gx2)
        Me.pnlInput2.Controls.Add(Me.lblInput2Ex2)
        Me.pnlInput2.Controls.Add(Me.lblKeihi)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine84)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine83)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine82)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei33A)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei33x3)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei33x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei33x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei32E)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei32D)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei32C)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei32B)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei32A)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei32x3)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei32x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei32x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei31E)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei31D)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei31C)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei31B)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei31A)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei31x3)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei31x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei31x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei30E)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei30D)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei30C)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei30B)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei30A)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei30x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei30x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazeiName30)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei29E)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei29D)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei29C)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei29B)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei29A)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei29x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei29x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazeiName29)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei28E)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei28D)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei28C)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei28B)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei28A)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei28x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei28x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazeiName28)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei27E)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei27D)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei27C)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei27B)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei27A)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei27x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei27x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazeiName27)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei26E)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei26D)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei26C)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei26B)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei26A)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei26x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei26x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazeiName26)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei25E)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei25D)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei25C)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei25B)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei25A)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei25x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei25x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine78)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine77)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine76)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine75)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine74)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine73)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine70)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei24B)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei24A)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei24x3)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei24x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei24x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei23G)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei23C)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount23B)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount23A)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel23x3)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel23x2)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel23x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine67)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount22B)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount22A)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel22x3)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel22x2)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel22x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei21C)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount21B)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount21A)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel21x3)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel21x2)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel21x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine66)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei20C)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount20B)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount20A)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel20x2)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel20x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei19E)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei19D)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei19C)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount19B)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount19A)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel19x2)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel19x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine62)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine61)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine60)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount18B)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount18A)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel18x2)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel18x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei17E)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei17D)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei17C)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount17A)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel17x2)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel17x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei16C)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount16A)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel16x2)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel16x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine57)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine56)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine55)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount15B)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount15A)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel15x2)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel15x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei14E)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei14D)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei14C)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount14B)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount14A)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel14x2)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel14x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei13E)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei13D)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei13C)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount13B)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount13A)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel13x2)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel13x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei12E)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei12D)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei12C)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount12B)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount12A)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel12x2)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel12x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei11C)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount11B)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount11A)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel11x2)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxLabel11x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei10C)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine54)
        Me.pnlInput2.Controls.Add(Me.BusinessTaxAmount10A)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei10x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei10x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei9C)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei9B)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei9A)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei9x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei9x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei8C)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei8B)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei8A)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei8x2)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine52)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine51)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine50)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine49)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine48)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine47)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine46)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine45)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine44)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei8x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine40)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei7A)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei7x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei7x1)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei6A)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei5A)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine24)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine23)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei4A)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei3E)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei3D)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei3C)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei3B)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei3A)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine22)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine21)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine20)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine19)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazei2A)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei6x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei5x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei4x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei3x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei2x2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei6x1)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei5x1)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei4x1)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei3x1)
        Me.pnlInput2.Controls.Add(Me.lblJigyoKazei2x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine17)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine4)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine3)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine2)
        Me.pnlInput2.Controls.Add(Me.lblInput2Gx1)
        Me.pnlInput2.Controls.Add(Me.lblInput2Ex1)
        Me.pnlInput2.Controls.Add(Me.lblInput2Dx1)
        Me.pnlInput2.Controls.Add(Me.lblInput2Dx2)
        Me.pnlInput2.Controls.Add(Me.lblInput2Cx1)
        Me.pnlInput2.Controls.Add(Me.lblInput2Bx3)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine16)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine103)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine15)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine14)
        Me.pnlInput2.Controls.Add(Me.txtJigyoKazeiName25)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine12)
        Me.pnlInput2.Controls.Add(Me.lblUriageGenka)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine8)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine6)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine9)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine10)
        Me.pnlInput2.Controls.Add(Me.lblInput2keigen10per)
        Me.pnlInput2.Controls.Add(Me.lblInput2keigen8per)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine31)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine32)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine99)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine109)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine110)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine111)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine26)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine25)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine35)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine43)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine42)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine41)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine28)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine90)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine68)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine69)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine65)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine64)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine63)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine53)
        Me.pnlInput2.Location = New System.Drawing.Point(0, 136)
        Me.pnlInput2.Name = "pnlInput2"
        Me.pnlInput2.Size = New System.Drawing.Size(1178, 1452)
        Me.pnlInput2.TabIndex = 2
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine79.Location = New System.Drawing.Point(27, 1325)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(432, 1)
        Me.JalnorexLine79.TabIndex = 1124
        Me.JalnorexLine79.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.LineWidth = 2
        Me.JalnorexLine7.Location = New System.Drawing.Point(1176, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(2, 1492)
        Me.JalnorexLine7.TabIndex = 70
        Me.JalnorexLine7.TabStop = False
        '
        'lblInput2Gx3
        '
        appearance68.TextHAlignAsString = "Center"
        appearance68.TextVAlignAsString = "Middle"
        Me.lblInput2Gx3.Appearance = appearance68
        Me.lblInput2Gx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Gx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Gx3.Location = New System.Drawing.Point(1034, 74)
        Me.lblInput2Gx3.Name = "lblInput2Gx3"
        Me.lblInput2Gx3.Size = New System.Drawing.Size(137, 16)
        Me.lblInput2Gx3.TabIndex = 929
        Me.lblInput2Gx3.Text = "Ｇ"
        '
        'lblInput2Ex3
        '
        appearance.TextHAlignAsString = "Center"
        appearance.TextVAlignAsString = "Middle"
        Me.lblInput2Ex3.Appearance = appearance
        Me.lblInput2Ex3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Ex3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Ex3.Location = New System.Drawing.Point(748, 74)
        Me.lblInput2Ex3.Name = "lblInput2Ex3"
        Me.lblInput2Ex3.Size = New System.Drawing.Size(137, 16)
        Me.lblInput2Ex3.TabIndex = 929
        Me.lblInput2Ex3.Text = "Ｅ"
        '
        'JalnorexLine112
        '
        Me.JalnorexLine112.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine112.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizonVerticalCrossBoth
        Me.JalnorexLine112.Location = New System.Drawing.Point(1034, 93)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine112.TabIndex = 2023
        Me.JalnorexLine112.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine89.LineWidth = 2
        Me.JalnorexLine89.Location = New System.Drawing.Point(460, 1449)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(716, 2)
        Me.JalnorexLine89.TabIndex = 2014
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine39.LineWidth = 2
        Me.JalnorexLine39.Location = New System.Drawing.Point(459, 1409)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine39.TabIndex = 2013
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine59.LineWidth = 2
        Me.JalnorexLine59.Location = New System.Drawing.Point(460, 1409)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(716, 2)
        Me.JalnorexLine59.TabIndex = 2012
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine81.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizonVerticalCrossBoth
        Me.JalnorexLine81.Location = New System.Drawing.Point(317, 1368)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(142, 82)
        Me.JalnorexLine81.TabIndex = 1193
        Me.JalnorexLine81.TabStop = False
        '
        'txtJigyoKazei34G
        '
        Me.txtJigyoKazei34G.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei34G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei34G.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtJigyoKazei34G.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei34G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei34G.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34G.Location = New System.Drawing.Point(1035, 1417)
        Me.txtJigyoKazei34G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei34G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei34G.Name = "txtJigyoKazei34G"
        Me.txtJigyoKazei34G.ReadOnly = True
        Me.txtJigyoKazei34G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei34G.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei34G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34G.TabIndex = 165
        Me.txtJigyoKazei34G.TabStop = False
        Me.txtJigyoKazei34G.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei34G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei34G.Value = Nothing
        '
        'txtJigyoKazei32G
        '
        Me.txtJigyoKazei32G.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32G.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtJigyoKazei32G.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32G.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32G.Location = New System.Drawing.Point(1035, 1334)
        Me.txtJigyoKazei32G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32G.Name = "txtJigyoKazei32G"
        Me.txtJigyoKazei32G.ReadOnly = True
        Me.txtJigyoKazei32G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei32G.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei32G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32G.TabIndex = 158
        Me.txtJigyoKazei32G.TabStop = False
        Me.txtJigyoKazei32G.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei32G.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizonVerticalCrossBoth
        Me.JalnorexLine33.Location = New System.Drawing.Point(1033, 1368)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine33.TabIndex = 1289
        Me.JalnorexLine33.TabStop = False
        '
        'txtJigyoKazei21G
        '
        Me.txtJigyoKazei21G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei21G.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtJigyoKazei21G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei21G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei21G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei21G.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei21G.Location = New System.Drawing.Point(1035, 882)
        Me.txtJigyoKazei21G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei21G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei21G.Name = "txtJigyoKazei21G"
        Me.txtJigyoKazei21G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei21G.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei21G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei21G.TabIndex = 87
        Me.txtJigyoKazei21G.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei21G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei21G.Value = Nothing
        '
        'txtJigyoKazei20G
        '
        Me.txtJigyoKazei20G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei20G.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtJigyoKazei20G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei20G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei20G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei20G.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei20G.Location = New System.Drawing.Point(1035, 841)
        Me.txtJigyoKazei20G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei20G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei20G.Name = "txtJigyoKazei20G"
    End Sub

End Class
