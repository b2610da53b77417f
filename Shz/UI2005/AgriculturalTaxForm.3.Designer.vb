Partial Public Class frmShz10PerKazeiNogyo
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''≪InitializeComponent≫に対する必要なメソッドのコンピュータ生成したコードです。
    '''コード エディタを使ってこのメソッドを変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlMain.Controls.Add(Me.JalnorexLine99)
        Me.pnlMain.Controls.Add(Me.JalnorexLine98)
        Me.pnlMain.Controls.Add(Me.JalnorexLine97)
        Me.pnlMain.Controls.Add(Me.JalnorexLine96)
        Me.pnlMain.Controls.Add(Me.JalnorexLine95)
        Me.pnlMain.Controls.Add(Me.JalnorexLine94)
        Me.pnlMain.Controls.Add(Me.JalnorexLine93)
        Me.pnlMain.Controls.Add(Me.JalnorexLine62)
        Me.pnlMain.Controls.Add(Me.JalnorexLine61)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei34A)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei33A)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei32A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei34x4)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei34x3)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei33x3)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei33x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei32x3)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei32x2)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei33x1)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei32x1)
        Me.pnlMain.Controls.Add(Me.lblNosanButsuIgaiTanaoroshidaka2)
        Me.pnlMain.Controls.Add(Me.lblNosanButsuIgaiTanaoroshidaka1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine59)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei31E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei31D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei31B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei31A)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei30x1)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei26x1)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazei25x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine57)
        Me.pnlMain.Controls.Add(Me.JalnorexLine56)
        Me.pnlMain.Controls.Add(Me.JalnorexLine54)
        Me.pnlMain.Controls.Add(Me.JalnorexLine26)
        Me.pnlMain.Controls.Add(Me.JalnorexLine25)
        Me.pnlMain.Controls.Add(Me.JalnorexLine24)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei18E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei18D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei17B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei15E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei15D)
        Me.pnlMain.Controls.Add(Me.JalnorexLine23)
        Me.pnlMain.Controls.Add(Me.JalnorexLine22)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei10B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei6A)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei4E)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei4D)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei4C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei4B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazeiMiseiE)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazeiMiseiD)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazeiMiseiC)
        Me.pnlMain.Controls.Add(Me.JalnorexLine21)
        Me.pnlMain.Controls.Add(Me.JalnorexLine20)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei2JigyoE)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei2JigyoD)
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
        Me.pnlMain.Controls.Add(Me.AgriTax8x2Label)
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
        Me.pnlMain.Controls.Add(Me.AgriTax8x1Label)
        Me.pnlMain.Controls.Add(Me.JalnorexLine41)
        Me.pnlMain.Controls.Add(Me.JalnorexLine40)
        Me.pnlMain.Controls.Add(Me.JalnorexLine39)
        Me.pnlMain.Controls.Add(Me.JalnorexLine38)
        Me.pnlMain.Controls.Add(Me.JalnorexLine37)
        Me.pnlMain.Controls.Add(Me.JalnorexLine36)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei7A)
        Me.pnlMain.Controls.Add(Me.AgriTax7x2Label)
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
        Me.pnlMain.Controls.Add(Me.AgriTax2KajiAInput)
        Me.pnlMain.Controls.Add(Me.AgriTax6x2Label)
        Me.pnlMain.Controls.Add(Me.AgriTax5x2Label)
        Me.pnlMain.Controls.Add(Me.AgriTax4x2Label)
        Me.pnlMain.Controls.Add(Me.AgriTax3x2Label)
        Me.pnlMain.Controls.Add(Me.AgriTax5x1Label)
        Me.pnlMain.Controls.Add(Me.AgriTax7x1Label)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.JalnorexLine4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine2)
        Me.pnlMain.Controls.Add(Me.YenLabel5)
        Me.pnlMain.Controls.Add(Me.YenLabel4)
        Me.pnlMain.Controls.Add(Me.YenLabel3)
        Me.pnlMain.Controls.Add(Me.YenLabel2)
        Me.pnlMain.Controls.Add(Me.YenLabel1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine15)
        Me.pnlMain.Controls.Add(Me.JalnorexLine14)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.lblshunyuKingaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine11)
        Me.pnlMain.Controls.Add(Me.AgriTax1x2Label)
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.JalnorexLine7)
        Me.pnlMain.Controls.Add(Me.JalnorexLine6)
        Me.pnlMain.Controls.Add(Me.JalnorexLine85)
        Me.pnlMain.Location = New System.Drawing.Point(4, 64)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(842, 442)
        Me.pnlMain.TabIndex = 68
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine9.Location = New System.Drawing.Point(151, 93)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 1557)
        Me.JalnorexLine9.TabIndex = 72
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine10.Location = New System.Drawing.Point(173, 2)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 1650)
        Me.JalnorexLine10.TabIndex = 74
        Me.JalnorexLine10.TabStop = False
        '
        'lbl1001
        '
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Bottom"
        Me.lbl1001.Appearance = Appearance47
        Me.lbl1001.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl1001.JustifyFull = True
        Me.lbl1001.JustifyPaddingLeft = 100
        Me.lbl1001.JustifyPaddingRight = 100
        Me.lbl1001.Location = New System.Drawing.Point(746, 11)
        Me.lbl1001.Name = "lbl1001"
        Me.lbl1001.Size = New System.Drawing.Size(285, 18)
        Me.lbl1001.TabIndex = 1349
        Me.lbl1001.Text = "R1.10.1以後"
        '
        'txtNogyoKazei1A
        '
        Me.txtNogyoKazei1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtNogyoKazei1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1A.Location = New System.Drawing.Point(176, 106)
        Me.txtNogyoKazei1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1A.Name = "txtNogyoKazei1A"
        Me.txtNogyoKazei1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei1A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1A.TabIndex = 0
        Me.txtNogyoKazei1A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei1A.Value = Nothing
        '
        'lbl0930
        '
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Bottom"
        Me.lbl0930.Appearance = Appearance48
        Me.lbl0930.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl0930.JustifyFull = True
        Me.lbl0930.JustifyPaddingLeft = 30
        Me.lbl0930.JustifyPaddingRight = 30
        Me.lbl0930.Location = New System.Drawing.Point(604, 11)
        Me.lbl0930.Name = "lbl0930"
        Me.lbl0930.Size = New System.Drawing.Size(141, 18)
        Me.lbl0930.TabIndex = 1348
        Me.lbl0930.Text = "R1.9.30以前"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine1.Location = New System.Drawing.Point(603, 9)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(431, 1)
        Me.JalnorexLine1.TabIndex = 1347
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine5.Location = New System.Drawing.Point(604, 32)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(430, 1)
        Me.JalnorexLine5.TabIndex = 1346
        Me.JalnorexLine5.TabStop = False
        '
        'lblAx2
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Bottom"
        Me.lblAx2.Appearance = Appearance49
        Me.lblAx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblAx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAx2.Location = New System.Drawing.Point(174, 74)
        Me.lblAx2.Name = "lblAx2"
        Me.lblAx2.Size = New System.Drawing.Size(142, 16)
        Me.lblAx2.TabIndex = 1329
        Me.lblAx2.Text = "Ａ"
        '
        'lblAx1
        '
        Appearance50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblAx1.Appearance = Appearance50
        Me.lblAx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAx1.JustifyFull = True
        Me.lblAx1.JustifyPaddingLeft = 20
        Me.lblAx1.JustifyPaddingRight = 20
        Me.lblAx1.Location = New System.Drawing.Point(174, 36)
        Me.lblAx1.Name = "lblAx1"
        Me.lblAx1.Size = New System.Drawing.Size(142, 19)
        Me.lblAx1.TabIndex = 1328
        Me.lblAx1.Text = "決算額"
        '
        'lblKamoku
        '
        Appearance51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblKamoku.Appearance = Appearance51
        Me.lblKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.JustifyFull = True
        Me.lblKamoku.JustifyPaddingLeft = 30
        Me.lblKamoku.JustifyPaddingRight = 30
        Me.lblKamoku.Location = New System.Drawing.Point(2, 26)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New System.Drawing.Size(171, 42)
        Me.lblKamoku.TabIndex = 1327
        Me.lblKamoku.Text = "科目"
        '
        'lblCx2
        '
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblCx2.Appearance = Appearance52
        Me.lblCx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblCx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCx2.Location = New System.Drawing.Point(460, 54)
        Me.lblCx2.Name = "lblCx2"
        Me.lblCx2.Size = New System.Drawing.Size(142, 16)
        Me.lblCx2.TabIndex = 1345
        Me.lblCx2.Text = "（Ａ－Ｂ）"
        '
        'lblCx3
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblCx3.Appearance = Appearance53
        Me.lblCx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblCx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCx3.Location = New System.Drawing.Point(460, 74)
        Me.lblCx3.Name = "lblCx3"
        Me.lblCx3.Size = New System.Drawing.Size(142, 16)
        Me.lblCx3.TabIndex = 1344
        Me.lblCx3.Text = "Ｃ"
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine120.LineWidth = 2
        Me.JalnorexLine120.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(1032, 2)
        Me.JalnorexLine120.TabIndex = 1326
        Me.JalnorexLine120.TabStop = False
        '
        'lblBx1
        '
        Appearance54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance54.TextHAlignAsString = "Left"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblBx1.Appearance = Appearance54
        Me.lblBx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBx1.Location = New System.Drawing.Point(340, 15)
        Me.lblBx1.Name = "lblBx1"
        Me.lblBx1.Size = New System.Drawing.Size(108, 19)
        Me.lblBx1.TabIndex = 1331
        Me.lblBx1.Text = "Ａのうち課税"
        '
        'lblBx2
        '
        Appearance55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance55.TextHAlignAsString = "Left"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblBx2.Appearance = Appearance55
        Me.lblBx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBx2.Location = New System.Drawing.Point(340, 33)
        Me.lblBx2.Name = "lblBx2"
        Me.lblBx2.Size = New System.Drawing.Size(108, 23)
        Me.lblBx2.TabIndex = 1332
    End Sub

End Class
