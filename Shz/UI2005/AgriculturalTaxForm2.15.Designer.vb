Partial Public Class frmShzVR060KazeiNogyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Me.pnlInput2.Controls.Add(Me.JalnorexLine11)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine43)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine29)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine30)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine41)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine27)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine28)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine23)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei9G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei18G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei17G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei16G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei15G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei14G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei13G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei12G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei11G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei10G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei8G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei22G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei21G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei25G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei24G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei27G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei28G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei29G)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei30G)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine21)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine20)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine19)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine18)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine17)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei31G)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine16)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine4)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine3)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine5)
        Me.pnlInput2.Controls.Add(Me.lblInput2Gx2)
        Me.pnlInput2.Controls.Add(Me.lblInput2Gx1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine85)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine9)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine10)
        Me.pnlInput2.Controls.Add(Me.lblInput2keigen10per)
        Me.pnlInput2.Controls.Add(Me.lblInput2keigen8per)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine1)
        Me.pnlInput2.Controls.Add(Me.lblInput2Ax2)
        Me.pnlInput2.Controls.Add(Me.lblInput2Ax1)
        Me.pnlInput2.Controls.Add(Me.lblInput2Kamoku)
        Me.pnlInput2.Controls.Add(Me.lblInput2Cx2)
        Me.pnlInput2.Controls.Add(Me.lblInput2Cx3)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine120)
        Me.pnlInput2.Controls.Add(Me.lblInput2Bx1)
        Me.pnlInput2.Controls.Add(Me.lblInput2Bx2)
        Me.pnlInput2.Controls.Add(Me.lblInput2Fx3)
        Me.pnlInput2.Controls.Add(Me.lblInput2Fx1)
        Me.pnlInput2.Controls.Add(Me.lblInput2Ex2)
        Me.pnlInput2.Controls.Add(Me.lblInput2Ex1)
        Me.pnlInput2.Controls.Add(Me.lblInput2Dx1)
        Me.pnlInput2.Controls.Add(Me.lblInput2Dx2)
        Me.pnlInput2.Controls.Add(Me.lblInput2Cx1)
        Me.pnlInput2.Controls.Add(Me.lblInput2Bx3)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine121)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine114)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei31F)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine115)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine116)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei18F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei15F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei30F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei29F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei28F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei27F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei25F)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine118)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei24F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei21F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei22F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei17F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei16F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei14F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei13F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei12F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei11F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei10F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei9F)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei8F)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei34x2)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei34x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine94)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine93)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine62)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine61)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei34A)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei33A)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei32A)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei34x4)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei34x3)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei33x3)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei33x2)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei32x3)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei32x2)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei33x1)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei32x1)
        Me.pnlInput2.Controls.Add(Me.lblNosanButsuIgaiTanaoroshidaka2)
        Me.pnlInput2.Controls.Add(Me.lblNosanButsuIgaiTanaoroshidaka1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine59)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei31E)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei31D)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei31B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei31A)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei30x1)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei26x1)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei25x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine54)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine26)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine25)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine24)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei17B)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine22)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei10B)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine88)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine87)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine86)
        Me.pnlInput2.Controls.Add(Me.ExpenseLabel)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei36A)
        Me.pnlInput2.Controls.Add(Me.Section36TransparentLabel3)
        Me.pnlInput2.Controls.Add(Me.Section36Label2)
        Me.pnlInput2.Controls.Add(Me.Section36Label1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei35A)
        Me.pnlInput2.Controls.Add(Me.Section35TransparentLabel3)
        Me.pnlInput2.Controls.Add(Me.Section35Label2)
        Me.pnlInput2.Controls.Add(Me.Section35Label1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei31C)
        Me.pnlInput2.Controls.Add(Me.Section31TransparentLabel3)
        Me.pnlInput2.Controls.Add(Me.Section31Label2)
        Me.pnlInput2.Controls.Add(Me.Section31Label1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei30E)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei30D)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei30C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei30B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei30A)
        Me.pnlInput2.Controls.Add(Me.Section30TransparentLabel3)
        Me.pnlInput2.Controls.Add(Me.Section30Label2)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei29E)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei29D)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei29C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei29B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei29A)
        Me.pnlInput2.Controls.Add(Me.Section29TransparentLabel2)
        Me.pnlInput2.Controls.Add(Me.Section29Label1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazeiName29)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei28E)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei28D)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei28C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei28B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei28A)
        Me.pnlInput2.Controls.Add(Me.Section28TransparentLabel2)
        Me.pnlInput2.Controls.Add(Me.Section28Label1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazeiName28)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei27E)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei27D)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei27C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei27B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei27A)
        Me.pnlInput2.Controls.Add(Me.Section27TransparentLabel2)
        Me.pnlInput2.Controls.Add(Me.Section27Label1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazeiName27)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei26B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei26A)
        Me.pnlInput2.Controls.Add(Me.Section26TransparentLabel3)
        Me.pnlInput2.Controls.Add(Me.Section26Label2)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei25C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei25B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei25A)
        Me.pnlInput2.Controls.Add(Me.Section25TransparentLabel3)
        Me.pnlInput2.Controls.Add(Me.Section25Label2)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine80)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine78)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine77)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine76)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine75)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine74)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine73)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine70)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei23B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei24A)
        Me.pnlInput2.Controls.Add(Me.Section24TransparentLabel3)
        Me.pnlInput2.Controls.Add(Me.Section24Label2)
        Me.pnlInput2.Controls.Add(Me.Section24Label1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei24C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei24B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei23A)
        Me.pnlInput2.Controls.Add(Me.Section23TransparentLabel3)
        Me.pnlInput2.Controls.Add(Me.Section23Label2)
        Me.pnlInput2.Controls.Add(Me.Section23Label1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei20B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei22A)
        Me.pnlInput2.Controls.Add(Me.Section22TransparentLabel3)
        Me.pnlInput2.Controls.Add(Me.Section22Label2)
        Me.pnlInput2.Controls.Add(Me.Section22Label1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei21C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei21B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei21A)
        Me.pnlInput2.Controls.Add(Me.Section21TransparentLabel3)
        Me.pnlInput2.Controls.Add(Me.Section21Label2)
        Me.pnlInput2.Controls.Add(Me.Section21Label1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine66)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine65)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine64)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine63)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei22C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei22B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei20A)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei20x2)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei20x1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei19B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei19A)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei19x2)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei19x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine60)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei18C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei18A)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei18x2)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei18x1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei17C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei17A)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei17x2)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei17x1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei16C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei16A)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei16x2)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei16x1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei15C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei15A)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei15x2)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei15x1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei14C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei14A)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei14x2)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei14x1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei13C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei13A)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei13x2)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei13x1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei12E)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei12D)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei12C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei12B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei12A)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei12x2)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei12x1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei11E)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei11D)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei11C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei11B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei11A)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei11x2)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei11x1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei10C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei10A)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei10x2)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei10x1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei9E)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei9D)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei9C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei9B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei9A)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei9x2)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei9x1)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei8C)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei8B)
        Me.pnlInput2.Controls.Add(Me.txtNogyoKazei8A)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei8x2)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine53)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine52)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine51)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine50)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine49)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine48)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine47)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine46)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine44)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine42)
        Me.pnlInput2.Controls.Add(Me.lblNogyoKazei8x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine40)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine15)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine12)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine8)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine7)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine6)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine2)
        Me.pnlInput2.Location = New System.Drawing.Point(0, 462)
        Me.pnlInput2.Name = "pnlInput2"
        Me.pnlInput2.Size = New System.Drawing.Size(1177, 1282)
        Me.pnlInput2.TabIndex = 2
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.FullWHITERIGHTDIAG
        Me.JalnorexLine55.Location = New System.Drawing.Point(1033, 829)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine55.TabIndex = 2040
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.FullWHITERIGHTDIAG
        Me.JalnorexLine56.Location = New System.Drawing.Point(1033, 706)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine56.TabIndex = 2039
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.FullWHITERIGHTDIAG
        Me.JalnorexLine29.Location = New System.Drawing.Point(746, 174)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(142, 39)
        Me.JalnorexLine29.TabIndex = 2038
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.FullWHITERIGHTDIAG
        Me.JalnorexLine30.Location = New System.Drawing.Point(604, 174)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(141, 39)
        Me.JalnorexLine30.TabIndex = 2037
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.FullWHITERIGHTDIAG
        Me.JalnorexLine27.Location = New System.Drawing.Point(746, 93)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(142, 38)
        Me.JalnorexLine27.TabIndex = 2036
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.FullWHITERIGHTDIAG
        Me.JalnorexLine28.Location = New System.Drawing.Point(604, 93)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(141, 38)
        Me.JalnorexLine28.TabIndex = 2035
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.FullWHITERIGHTDIAG
        Me.JalnorexLine23.Location = New System.Drawing.Point(1033, 542)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(142, 81)
        Me.JalnorexLine23.TabIndex = 2034
        Me.JalnorexLine23.TabStop = False
        '
        'txtNogyoKazei9G
        '
        Me.txtNogyoKazei9G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei9G.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNogyoKazei9G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei9G.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9G.Location = New System.Drawing.Point(1035, 140)
        Me.txtNogyoKazei9G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei9G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei9G.Name = "txtNogyoKazei9G"
        Me.txtNogyoKazei9G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveForwardAction, GrapeCity.Win.Input.KeyActions.MoveBackwardAction})
        Me.txtNogyoKazei9G.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei9G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9G.TabIndex = 41
        Me.txtNogyoKazei9G.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei9G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei9G.Value = Nothing
        '
        'txtNogyoKazei18G
        '
        Me.txtNogyoKazei18G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei18G.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNogyoKazei18G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei18G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei18G.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei18G.Location = New System.Drawing.Point(1035, 509)
        Me.txtNogyoKazei18G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei18G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei18G.Name = "txtNogyoKazei18G"
        Me.txtNogyoKazei18G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveForwardAction, GrapeCity.Win.Input.KeyActions.MoveBackwardAction})
        Me.txtNogyoKazei18G.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei18G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18G.TabIndex = 85
        Me.txtNogyoKazei18G.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei18G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei18G.Value = Nothing
        '
        'txtNogyoKazei17G
        '
        Me.txtNogyoKazei17G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei17G.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNogyoKazei17G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei17G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei17G.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei17G.Location = New System.Drawing.Point(1035, 468)
        Me.txtNogyoKazei17G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei17G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei17G.Name = "txtNogyoKazei17G"
        Me.txtNogyoKazei17G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveForwardAction, GrapeCity.Win.Input.KeyActions.MoveBackwardAction})
        Me.txtNogyoKazei17G.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei17G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17G.TabIndex = 81
        Me.txtNogyoKazei17G.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei17G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei17G.Value = Nothing
        '
        'txtNogyoKazei16G
        '
        Me.txtNogyoKazei16G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei16G.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNogyoKazei16G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei16G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei16G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei16G.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei16G.Location = New System.Drawing.Point(1035, 427)
        Me.txtNogyoKazei16G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei16G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei16G.Name = "txtNogyoKazei16G"
        Me.txtNogyoKazei16G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveForwardAction, GrapeCity.Win.Input.KeyActions.MoveBackwardAction})
        Me.txtNogyoKazei16G.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei16G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei16G.TabIndex = 76
        Me.txtNogyoKazei16G.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei16G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei16G.Value = Nothing
        '
        'txtNogyoKazei15G
        '
        Me.txtNogyoKazei15G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei15G.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNogyoKazei15G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei15G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei15G.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei15G.Location = New System.Drawing.Point(1035, 386)
        Me.txtNogyoKazei15G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei15G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei15G.Name = "txtNogyoKazei15G"
    End Sub

End Class
