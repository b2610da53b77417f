Imports Jalnorex.Ixvorio.Framework.UI
Imports Infragistics.Shared
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShz8PerKazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''メイン部分の構成処理を実行します(part 2)
    '''</summary>
    '''<remarks>このメソッドの内容をコード エディタで
    '''変更しないでください。メイン部分の Designer 
    '''サポートで生成されたコードから成っています。</remarks>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance226 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance227 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance228 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance230 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance231 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei2JigyoC)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei2JigyoB)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei2JigyoA)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei2KajiE)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei2KajiD)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei2KajiC)
        Me.pnlMain.Controls.Add(Me.lblNosanButsuTanaoroshidaka2)
        Me.pnlMain.Controls.Add(Me.lblNosanButsuTanaoroshidaka1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine92)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazeiMisei)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei2x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei2x3)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei2x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine91)
        Me.pnlMain.Controls.Add(Me.JalnorexLine16)
        Me.pnlMain.Controls.Add(Me.JalnorexLine1)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei1x1)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei2x4)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei3x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine90)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei4x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine89)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei6x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine88)
        Me.pnlMain.Controls.Add(Me.JalnorexLine87)
        Me.pnlMain.Controls.Add(Me.JalnorexLine86)
        Me.pnlMain.Controls.Add(Me.lblKeihi)
        Me.pnlMain.Controls.Add(Me.JalnorexLine84)
        Me.pnlMain.Controls.Add(Me.JalnorexLine83)
        Me.pnlMain.Controls.Add(Me.JalnorexLine82)
        Me.pnlMain.Controls.Add(Me.JalnorexLine81)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei36A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei36x3)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei36x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei36x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei35A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei35x3)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei35x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei35x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei31C)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei31x3)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei31x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei31x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei30E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei30D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei30C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei30B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei30A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei30x3)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei30x2)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei29E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei29D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei29C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei29B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei29A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei29x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei29x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazeiName29)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei28E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei28D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei28C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei28B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei28A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei28x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei28x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazeiName28)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei27E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei27D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei27C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei27B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei27A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei27x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei27x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazeiName27)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei26B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei26A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei26x3)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei26x2)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei25E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei25D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei25C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei25B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei25A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei25x3)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei25x2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine80)
        Me.pnlMain.Controls.Add(Me.JalnorexLine79)
        Me.pnlMain.Controls.Add(Me.JalnorexLine78)
        Me.pnlMain.Controls.Add(Me.JalnorexLine77)
        Me.pnlMain.Controls.Add(Me.JalnorexLine76)
        Me.pnlMain.Controls.Add(Me.JalnorexLine75)
        Me.pnlMain.Controls.Add(Me.JalnorexLine74)
        Me.pnlMain.Controls.Add(Me.JalnorexLine73)
        Me.pnlMain.Controls.Add(Me.JalnorexLine72)
        Me.pnlMain.Controls.Add(Me.JalnorexLine71)
        Me.pnlMain.Controls.Add(Me.JalnorexLine70)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei23B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei24A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei24x3)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei24x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei24x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei24E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei24D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei24C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei24B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei23A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei23x3)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei23x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei23x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine69)
        Me.pnlMain.Controls.Add(Me.JalnorexLine68)
        Me.pnlMain.Controls.Add(Me.JalnorexLine67)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei20B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei22A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei22x3)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei22x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei22x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei21E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei21D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei21C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei21B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei21A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei21x3)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei21x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei21x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine66)
        Me.pnlMain.Controls.Add(Me.JalnorexLine65)
        Me.pnlMain.Controls.Add(Me.JalnorexLine64)
        Me.pnlMain.Controls.Add(Me.JalnorexLine63)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei22E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei22D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei22C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei22B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei20A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei20x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei20x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei19B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei19A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei19x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei19x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine60)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei18C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei18A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei18x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei18x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei17E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei17D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei17C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei17A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei17x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei17x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei16E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei16D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei16C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine58)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei16A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei16x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei16x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine55)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei15C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei15A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei15x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei15x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei14E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei14D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei14C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei14A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei14x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei14x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei13E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei13D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei13C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei13A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei13x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei13x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei12E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei12D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei12C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei12B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei12A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei12x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei12x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei11E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei11D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei11C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei11B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei11A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei11x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei11x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei10E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei10D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei10C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei10A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei10x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei10x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei9E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei9D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei9C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei9B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei9A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei9x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei9x1)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei8E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei8D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei8C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei8B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei8A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei8x2)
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
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei8x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine41)
        Me.pnlMain.Controls.Add(Me.JalnorexLine40)
        Me.pnlMain.Controls.Add(Me.JalnorexLine39)
        Me.pnlMain.Controls.Add(Me.JalnorexLine38)
        Me.pnlMain.Controls.Add(Me.JalnorexLine37)
        Me.pnlMain.Controls.Add(Me.JalnorexLine36)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei7A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei7x2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine35)
        Me.pnlMain.Controls.Add(Me.JalnorexLine34)
        Me.pnlMain.Controls.Add(Me.JalnorexLine33)
        Me.pnlMain.Controls.Add(Me.JalnorexLine32)
        Me.pnlMain.Controls.Add(Me.JalnorexLine31)
        Me.pnlMain.Controls.Add(Me.JalnorexLine30)
        Me.pnlMain.Controls.Add(Me.JalnorexLine29)
        Me.pnlMain.Controls.Add(Me.JalnorexLine28)
        Me.pnlMain.Controls.Add(Me.JalnorexLine27)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei5A)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei4A)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei3E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei3D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei3C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei3B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei3A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine19)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei1E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei1D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei1C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei1B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei1A)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei2KajiA)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei6x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei5x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei4x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei3x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei5x1)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei7x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.JalnorexLine4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine2)
        Me.pnlMain.Controls.Add(Me.lblEx1)
        Me.pnlMain.Controls.Add(Me.lblEx2)
        Me.pnlMain.Controls.Add(Me.lblDx2)
        Me.pnlMain.Controls.Add(Me.lblDx1)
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
        Me.pnlMain.Controls.Add(Me.lblYen1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine15)
        Me.pnlMain.Controls.Add(Me.JalnorexLine14)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.lblshunyuKingaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine11)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei1x2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.JalnorexLine7)
        Me.pnlMain.Controls.Add(Me.JalnorexLine6)
        Me.pnlMain.Controls.Add(Me.JalnorexLine5)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.JalnorexLine10)
        Me.pnlMain.Controls.Add(Me.JalnorexLine85)
        Me.pnlMain.Location = New System.Drawing.Point(4, 64)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(842, 436)
        Me.pnlMain.TabIndex = 0
        '
        'lblEx3
        '
        Appearance225.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance225.TextHAlignAsString = "Center"
        Appearance225.TextVAlignAsString = "Middle"
        Me.lblEx3.Appearance = Appearance225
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
        Appearance226.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance226.TextHAlignAsString = "Center"
        Appearance226.TextVAlignAsString = "Middle"
        Me.lblDx3.Appearance = Appearance226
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
        'lblCx2
        '
        Appearance227.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance227.TextHAlignAsString = "Center"
        Appearance227.TextVAlignAsString = "Middle"
        Me.lblCx2.Appearance = Appearance227
        Me.lblCx2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCx2.JustifyPaddingLeft = 2
        Me.lblCx2.JustifyPaddingRight = 2
        Me.lblCx2.Location = New System.Drawing.Point(460, 18)
        Me.lblCx2.Name = "lblCx2"
        Me.lblCx2.Size = New System.Drawing.Size(142, 46)
        Me.lblCx2.TabIndex = 923
        Me.lblCx2.Text = "課税取引金額"
        '
        'lblBx4
        '
        Appearance228.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance228.TextHAlignAsString = "Center"
        Appearance228.TextVAlignAsString = "Middle"
        Me.lblBx4.Appearance = Appearance228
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
        Appearance229.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance229.TextHAlignAsString = "Center"
        Appearance229.TextVAlignAsString = "Middle"
        Me.lblAx2.Appearance = Appearance229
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
        'JalnorexLine106
        '
        Me.JalnorexLine106.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine106.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine106.Location = New System.Drawing.Point(746, 1542)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine106.TabIndex = 1281
        Me.JalnorexLine106.TabStop = False
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine105.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine105.Location = New System.Drawing.Point(603, 1542)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine105.TabIndex = 1280
        Me.JalnorexLine105.TabStop = False
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine104.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine104.Location = New System.Drawing.Point(460, 1542)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine104.TabIndex = 1279
        Me.JalnorexLine104.TabStop = False
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine103.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine103.Location = New System.Drawing.Point(317, 1542)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine103.TabIndex = 1278
        Me.JalnorexLine103.TabStop = False
        '
        'lblNogyoKazei34x2
        '
        Appearance230.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance230.TextHAlignAsString = "Center"
        Appearance230.TextVAlignAsString = "Top"
        Me.lblNogyoKazei34x2.Appearance = Appearance230
        Me.lblNogyoKazei34x2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei34x2.JustifyFull = True
        Me.lblNogyoKazei34x2.JustifyPaddingLeft = 2
        Me.lblNogyoKazei34x2.JustifyPaddingRight = 2
        Me.lblNogyoKazei34x2.Location = New System.Drawing.Point(28, 1521)
        Me.lblNogyoKazei34x2.Name = "lblNogyoKazei34x2"
        Me.lblNogyoKazei34x2.Size = New System.Drawing.Size(123, 20)
        Me.lblNogyoKazei34x2.TabIndex = 1277
        Me.lblNogyoKazei34x2.Text = "樹牛馬等の育成費用"
        '
        'lblNogyoKazei34x1
        '
        Appearance231.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance231.TextHAlignAsString = "Center"
        Appearance231.TextVAlignAsString = "Bottom"
        Me.lblNogyoKazei34x1.Appearance = Appearance231
        Me.lblNogyoKazei34x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei34x1.JustifyFull = True
        Me.lblNogyoKazei34x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei34x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei34x1.Location = New System.Drawing.Point(28, 1501)
        Me.lblNogyoKazei34x1.Name = "lblNogyoKazei34x1"
        Me.lblNogyoKazei34x1.Size = New System.Drawing.Size(123, 20)
        Me.lblNogyoKazei34x1.TabIndex = 1276
        Me.lblNogyoKazei34x1.Text = "経費から差し引く果"
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine102.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine102.Location = New System.Drawing.Point(746, 1501)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine102.TabIndex = 1275
        Me.JalnorexLine102.TabStop = False
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine101.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine101.Location = New System.Drawing.Point(603, 1501)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine101.TabIndex = 1274
        Me.JalnorexLine101.TabStop = False
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine100.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine100.Location = New System.Drawing.Point(460, 1501)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine100.TabIndex = 1273
        Me.JalnorexLine100.TabStop = False
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine99.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine99.Location = New System.Drawing.Point(317, 1501)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine99.TabIndex = 1272
        Me.JalnorexLine99.TabStop = False
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine98.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine98.Location = New System.Drawing.Point(746, 1460)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine98.TabIndex = 1271
        Me.JalnorexLine98.TabStop = False
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine97.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine97.Location = New System.Drawing.Point(603, 1460)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine97.TabIndex = 1270
        Me.JalnorexLine97.TabStop = False
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine96.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine96.Location = New System.Drawing.Point(460, 1460)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine96.TabIndex = 1269
        Me.JalnorexLine96.TabStop = False
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine95.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine95.Location = New System.Drawing.Point(317, 1460)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine95.TabIndex = 1268
        Me.JalnorexLine95.TabStop = False
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine94.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine94.Location = New System.Drawing.Point(746, 1419)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine94.TabIndex = 1267
        Me.JalnorexLine94.TabStop = False
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine93.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine93.Location = New System.Drawing.Point(603, 1419)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine93.TabIndex = 1266
        Me.JalnorexLine93.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine62.Location = New System.Drawing.Point(460, 1419)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine62.TabIndex = 1265
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cg
        Me.JalnorexLine61.Location = New System.Drawing.Point(317, 1419)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine61.TabIndex = 1264
        Me.JalnorexLine61.TabStop = False
        '
        'txtNogyoKazei34A
        '
        Me.txtNogyoKazei34A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei34A.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayValue
        Me.txtNogyoKazei34A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei34A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei34A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei34A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    End Sub

End Class
