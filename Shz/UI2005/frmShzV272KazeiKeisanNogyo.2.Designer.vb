Partial Public Class frmShzV272KazeiKeisanNogyo
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.JalnorexLine180)
        Me.pnlMain.Controls.Add(Me.JalnorexLine179)
        Me.pnlMain.Controls.Add(Me.JalnorexLine178)
        Me.pnlMain.Controls.Add(Me.JalnorexLine177)
        Me.pnlMain.Controls.Add(Me.JalnorexLine176)
        Me.pnlMain.Controls.Add(Me.JalnorexLine175)
        Me.pnlMain.Controls.Add(Me.JalnorexLine174)
        Me.pnlMain.Controls.Add(Me.JalnorexLine173)
        Me.pnlMain.Controls.Add(Me.JalnorexLine172)
        Me.pnlMain.Controls.Add(Me.JalnorexLine171)
        Me.pnlMain.Controls.Add(Me.JalnorexLine170)
        Me.pnlMain.Controls.Add(Me.JalnorexLine169)
        Me.pnlMain.Controls.Add(Me.JalnorexLine168)
        Me.pnlMain.Controls.Add(Me.JalnorexLine167)
        Me.pnlMain.Controls.Add(Me.JalnorexLine166)
        Me.pnlMain.Controls.Add(Me.JalnorexLine165)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazeiName27)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazeiName28)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazeiName29)
        Me.pnlMain.Controls.Add(Me.JalnorexLine164)
        Me.pnlMain.Controls.Add(Me.JalnorexLine163)
        Me.pnlMain.Controls.Add(Me.JalnorexLine162)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazeiMiseiC)
        Me.pnlMain.Controls.Add(Me.ExpenseLabel2)
        Me.pnlMain.Controls.Add(Me.ExpenseLabel1)
        Me.pnlMain.Controls.Add(Me.lblShunyuKingaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine153)
        Me.pnlMain.Controls.Add(Me.JalnorexLine154)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei35A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine158)
        Me.pnlMain.Controls.Add(Me.JalnorexLine160)
        Me.pnlMain.Controls.Add(Me.JalnorexLine136)
        Me.pnlMain.Controls.Add(Me.JalnorexLine138)
        Me.pnlMain.Controls.Add(Me.JalnorexLine139)
        Me.pnlMain.Controls.Add(Me.JalnorexLine140)
        Me.pnlMain.Controls.Add(Me.JalnorexLine141)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei34A)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei33A)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei32A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine142)
        Me.pnlMain.Controls.Add(Me.JalnorexLine143)
        Me.pnlMain.Controls.Add(Me.JalnorexLine144)
        Me.pnlMain.Controls.Add(Me.JalnorexLine145)
        Me.pnlMain.Controls.Add(Me.JalnorexLine146)
        Me.pnlMain.Controls.Add(Me.JalnorexLine147)
        Me.pnlMain.Controls.Add(Me.JalnorexLine148)
        Me.pnlMain.Controls.Add(Me.JalnorexLine149)
        Me.pnlMain.Controls.Add(Me.JalnorexLine150)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei31C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine133)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei31B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine134)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei31A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine135)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei30C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine127)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei30B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine128)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei30A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine129)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei29C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine130)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei29B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine131)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei29A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine132)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei28C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine121)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei28B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine122)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei28A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine123)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei27C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine124)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei27B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine125)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei27A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine126)
        Me.pnlMain.Controls.Add(Me.JalnorexLine117)
        Me.pnlMain.Controls.Add(Me.JalnorexLine118)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei26B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine119)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei26A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine120)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei25C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine114)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei25B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine115)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei25A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine116)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei24C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine111)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei24B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine112)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei24A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine113)
        Me.pnlMain.Controls.Add(Me.JalnorexLine107)
        Me.pnlMain.Controls.Add(Me.JalnorexLine108)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei23B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine109)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei23A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine110)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei22C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei22B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei22A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine26)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei21C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine104)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei21B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine105)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei21A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine106)
        Me.pnlMain.Controls.Add(Me.JalnorexLine100)
        Me.pnlMain.Controls.Add(Me.JalnorexLine101)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei20B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine102)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei20A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine103)
        Me.pnlMain.Controls.Add(Me.JalnorexLine98)
        Me.pnlMain.Controls.Add(Me.JalnorexLine99)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei19B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine97)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei19A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine96)
        Me.pnlMain.Controls.Add(Me.JalnorexLine92)
        Me.pnlMain.Controls.Add(Me.JalnorexLine93)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei18C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine94)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei18A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine95)
        Me.pnlMain.Controls.Add(Me.JalnorexLine89)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei17C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine90)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei17A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine91)
        Me.pnlMain.Controls.Add(Me.JalnorexLine84)
        Me.pnlMain.Controls.Add(Me.JalnorexLine85)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei16C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine86)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei16A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine87)
        Me.pnlMain.Controls.Add(Me.JalnorexLine80)
        Me.pnlMain.Controls.Add(Me.JalnorexLine81)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei15C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine82)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei15A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine83)
        Me.pnlMain.Controls.Add(Me.JalnorexLine76)
        Me.pnlMain.Controls.Add(Me.JalnorexLine77)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei14C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine78)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei14A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine79)
        Me.pnlMain.Controls.Add(Me.JalnorexLine74)
        Me.pnlMain.Controls.Add(Me.JalnorexLine75)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei13C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine73)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei13A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine72)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei12C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine69)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei12B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine70)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei12A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine71)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei11C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine66)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei11B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine67)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei11A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine68)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei10C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine65)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei10B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine64)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei10A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine63)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei9C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei9B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei9A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine60)
        Me.pnlMain.Controls.Add(Me.JalnorexLine61)
        Me.pnlMain.Controls.Add(Me.JalnorexLine62)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei8C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei8B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei8A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine59)
        Me.pnlMain.Controls.Add(Me.JalnorexLine58)
        Me.pnlMain.Controls.Add(Me.JalnorexLine57)
        Me.pnlMain.Controls.Add(Me.lblKeihiTotalNo)
        Me.pnlMain.Controls.Add(Me.lblKajuGyumaIkuseihiNo)
        Me.pnlMain.Controls.Add(Me.JalnorexLine55)
        Me.pnlMain.Controls.Add(Me.lblKeihiTotal)
        Me.pnlMain.Controls.Add(Me.lblKajuGyumaIkuseihi)
        Me.pnlMain.Controls.Add(Me.lblNosanTanaIgaiKimatuNo)
        Me.pnlMain.Controls.Add(Me.lblNosanTanaIgaiKishuNo)
        Me.pnlMain.Controls.Add(Me.lblKeihiSyokeiNo)
        Me.pnlMain.Controls.Add(Me.JalnorexLine51)
        Me.pnlMain.Controls.Add(Me.JalnorexLine52)
        Me.pnlMain.Controls.Add(Me.JalnorexLine53)
        Me.pnlMain.Controls.Add(Me.lblNosanTanaIgaiKimatu)
        Me.pnlMain.Controls.Add(Me.lblNosanTanaIgaiKishu)
        Me.pnlMain.Controls.Add(Me.lblNosanTanaIgai)
        Me.pnlMain.Controls.Add(Me.lblKeihiSyokei)
        Me.pnlMain.Controls.Add(Me.lblTidaiTinsyakuryoNo)
        Me.pnlMain.Controls.Add(Me.lblZappiNo)
        Me.pnlMain.Controls.Add(Me.lblZappi)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazeiName29No)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazeiName28No)
        Me.pnlMain.Controls.Add(Me.lblNogyoKazeiName27No)
        Me.pnlMain.Controls.Add(Me.lblKasidaorekinNo)
        Me.pnlMain.Controls.Add(Me.lblKasidaorekin)
        Me.pnlMain.Controls.Add(Me.lblTotikairyohiNo)
        Me.pnlMain.Controls.Add(Me.lblTotikairyohi)
        Me.pnlMain.Controls.Add(Me.lblTidaiTinsyakuryo)
        Me.pnlMain.Controls.Add(Me.lblRisiWaribikiryoNo)
        Me.pnlMain.Controls.Add(Me.lblRisiWaribikiryo)
        Me.pnlMain.Controls.Add(Me.lblKojinhiNo)
        Me.pnlMain.Controls.Add(Me.lblKojinhi)
        Me.pnlMain.Controls.Add(Me.lblNidukuriuntinTesuryoNo)
        Me.pnlMain.Controls.Add(Me.lblGenkasyokyakuhiNo)
        Me.pnlMain.Controls.Add(Me.lblNidukuriuntinTesuryo)
        Me.pnlMain.Controls.Add(Me.lblNogyoKyosaiKakekinNo)
        Me.pnlMain.Controls.Add(Me.lblGenkasyokyakuhi)
        Me.pnlMain.Controls.Add(Me.lblNogyoKyosaiKakekin)
        Me.pnlMain.Controls.Add(Me.lblSagyoiryohiNo)
        Me.pnlMain.Controls.Add(Me.lblDoryokukonetuhiNo)
        Me.pnlMain.Controls.Add(Me.lblSagyoiryohi)
        Me.pnlMain.Controls.Add(Me.lblShuzenhiNo)
        Me.pnlMain.Controls.Add(Me.lblDoryokukonetuhi)
        Me.pnlMain.Controls.Add(Me.lblSyozairyohiNo)
        Me.pnlMain.Controls.Add(Me.lblShuzenhi)
        Me.pnlMain.Controls.Add(Me.lblSyozairyohi)
        Me.pnlMain.Controls.Add(Me.lblNoyakuEiseihiNo)
        Me.pnlMain.Controls.Add(Me.lblNoguhiNo)
        Me.pnlMain.Controls.Add(Me.lblNoyakuEiseihi)
        Me.pnlMain.Controls.Add(Me.lblSiryohiNo)
        Me.pnlMain.Controls.Add(Me.AgriLabel)
        Me.pnlMain.Controls.Add(Me.lblSiryohi)
        Me.pnlMain.Controls.Add(Me.lblHiryohiNo)
        Me.pnlMain.Controls.Add(Me.lblMototikuhiNo)
        Me.pnlMain.Controls.Add(Me.lblHiryohi)
        Me.pnlMain.Controls.Add(Me.lblShubyohiNo)
        Me.pnlMain.Controls.Add(Me.lblMototikuhi)
        Me.pnlMain.Controls.Add(Me.lblSozeikokaNo)
        Me.pnlMain.Controls.Add(Me.CategoryLabel)
        Me.pnlMain.Controls.Add(Me.lblSozeikoka)
        Me.pnlMain.Controls.Add(Me.lblKeihi)
        Me.pnlMain.Controls.Add(Me.JalnorexLine38)
        Me.pnlMain.Controls.Add(Me.JalnorexLine37)
        Me.pnlMain.Controls.Add(Me.JalnorexLine36)
        Me.pnlMain.Controls.Add(Me.JalnorexLine35)
        Me.pnlMain.Controls.Add(Me.JalnorexLine34)
        Me.pnlMain.Controls.Add(Me.JalnorexLine33)
        Me.pnlMain.Controls.Add(Me.JalnorexLine32)
        Me.pnlMain.Controls.Add(Me.JalnorexLine31)
        Me.pnlMain.Controls.Add(Me.JalnorexLine27)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei7A)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei6A)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei5A)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei4C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei4B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei4A)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei3B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei3A)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei3C)
        Me.pnlMain.Controls.Add(Me.AgriTaxBusiness2B)
        Me.pnlMain.Controls.Add(Me.AgriTaxBusiness2A)
        Me.pnlMain.Controls.Add(Me.AgriTaxHousehold2C)
        Me.pnlMain.Controls.Add(Me.AgriTaxHousehold2A)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei1C)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei1B)
        Me.pnlMain.Controls.Add(Me.txtNogyoKazei1A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine28)
        Me.pnlMain.Controls.Add(Me.JalnorexLine29)
        Me.pnlMain.Controls.Add(Me.JalnorexLine24)
        Me.pnlMain.Controls.Add(Me.JalnorexLine25)
        Me.pnlMain.Controls.Add(Me.JalnorexLine22)
        Me.pnlMain.Controls.Add(Me.JalnorexLine23)
        Me.pnlMain.Controls.Add(Me.JalnorexLine20)
        Me.pnlMain.Controls.Add(Me.JalnorexLine21)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.JalnorexLine19)
        Me.pnlMain.Controls.Add(Me.JalnorexLine16)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.JalnorexLine14)
        Me.pnlMain.Controls.Add(Me.JalnorexLine15)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.JalnorexLine10)
        Me.pnlMain.Controls.Add(Me.JalnorexLine11)
        Me.pnlMain.Controls.Add(Me.JalnorexLine6)
        Me.pnlMain.Controls.Add(Me.JalnorexLine7)
        Me.pnlMain.Controls.Add(Me.JalnorexLine4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine5)
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine1)
        Me.pnlMain.Controls.Add(Me.AgriTaxLabel1CYen)
        Me.pnlMain.Controls.Add(Me.AgriTaxLabel1BYen)
        Me.pnlMain.Controls.Add(Me.AgriTaxLabel1AYen)
        Me.pnlMain.Controls.Add(Me.lblShunyuTotalNo)
        Me.pnlMain.Controls.Add(Me.lblNosanTanaKimatsuNo)
        Me.pnlMain.Controls.Add(Me.lblNosanTanaKishuNo)
        Me.pnlMain.Controls.Add(Me.lblShunyuShoKeiNo)
        Me.pnlMain.Controls.Add(Me.lblZatsushunyuNo)
        Me.pnlMain.Controls.Add(Me.lblKajiJigyoSyohiKingakuNo)
        Me.pnlMain.Controls.Add(Me.lblHanbaiKingakuNo)
        Me.pnlMain.Controls.Add(Me.lblShunyuTotal)
        Me.pnlMain.Controls.Add(Me.lblNosanTanaKimatsu)
        Me.pnlMain.Controls.Add(Me.lblNosanTanaKishu)
        Me.pnlMain.Controls.Add(Me.lblNosanTana)
        Me.pnlMain.Controls.Add(Me.lblShunyuShoKei)
        Me.pnlMain.Controls.Add(Me.lblMiSeijyukuKajyuShunyu)
        Me.pnlMain.Controls.Add(Me.lblZatsushunyu)
        Me.pnlMain.Controls.Add(Me.lblKajiJigyoSyohiKingaku)
        Me.pnlMain.Controls.Add(Me.lblJigyoSyohi)
        Me.pnlMain.Controls.Add(Me.lblKajiSyohi)
        Me.pnlMain.Controls.Add(Me.JalnorexLine50)
        Me.pnlMain.Controls.Add(Me.JalnorexLine49)
        Me.pnlMain.Controls.Add(Me.JalnorexLine48)
        Me.pnlMain.Controls.Add(Me.JalnorexLine47)
        Me.pnlMain.Controls.Add(Me.JalnorexLine46)
        Me.pnlMain.Controls.Add(Me.JalnorexLine45)
        Me.pnlMain.Controls.Add(Me.JalnorexLine44)
        Me.pnlMain.Controls.Add(Me.JalnorexLine43)
        Me.pnlMain.Controls.Add(Me.JalnorexLine42)
        Me.pnlMain.Controls.Add(Me.JalnorexLine41)
        Me.pnlMain.Controls.Add(Me.JalnorexLine54)
        Me.pnlMain.Controls.Add(Me.JalnorexLine88)
        Me.pnlMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(48, 128)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(725, 384)
        Me.pnlMain.TabIndex = 2
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine30.LineWidth = 2
        Me.JalnorexLine30.Location = New System.Drawing.Point(1, 925)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(707, 2)
        Me.JalnorexLine30.TabIndex = 1254
        Me.JalnorexLine30.TabStop = False
        '
        'lblSasihikiKingaku
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSasihikiKingaku.Appearance = Appearance1
        Me.lblSasihikiKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSasihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihikiKingaku.JustifyFull = True
        Me.lblSasihikiKingaku.Location = New System.Drawing.Point(8, 931)
        Me.lblSasihikiKingaku.Name = "lblSasihikiKingaku"
        Me.lblSasihikiKingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSasihikiKingaku.Size = New System.Drawing.Size(168, 19)
        Me.lblSasihikiKingaku.TabIndex = 1253
        Me.lblSasihikiKingaku.Text = "差引金額"
        '
        'lblSasihikiKingakuNo
        '
        Me.lblSasihikiKingakuNo.BackColor = System.Drawing.Color.LightGray
        Me.lblSasihikiKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihikiKingakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSasihikiKingakuNo.IsEllipse = True
        Me.lblSasihikiKingakuNo.Location = New System.Drawing.Point(194, 932)
        Me.lblSasihikiKingakuNo.Name = "lblSasihikiKingakuNo"
        Me.lblSasihikiKingakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblSasihikiKingakuNo.TabIndex = 1251
        Me.lblSasihikiKingakuNo.TabStop = False
        Me.lblSasihikiKingakuNo.Text = "36"
        Me.lblSasihikiKingakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDashLine
        Me.JalnorexLine56.Location = New System.Drawing.Point(184, 925)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(34, 28)
        Me.JalnorexLine56.TabIndex = 1252
        Me.JalnorexLine56.TabStop = False
        '
        'txtNogyoKazei36A
        '
        Me.txtNogyoKazei36A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei36A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei36A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNogyoKazei36A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei36A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei36A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei36A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei36A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei36A.Location = New System.Drawing.Point(219, 929)
        Me.txtNogyoKazei36A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei36A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei36A.Name = "txtNogyoKazei36A"
        Me.txtNogyoKazei36A.ReadOnly = True
        Me.txtNogyoKazei36A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Accept, GrapeCity.Win.Input.KeyActions.AcceptAndMoveUp})
        Me.txtNogyoKazei36A.Size = New System.Drawing.Size(160, 22)
        Me.txtNogyoKazei36A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei36A.TabIndex = 1250
        Me.txtNogyoKazei36A.TabStop = False
        Me.txtNogyoKazei36A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei36A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei36A.Value = Nothing
        '
        'JalnorexLine152
        '
        Me.JalnorexLine152.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine152.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine152.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine152.Location = New System.Drawing.Point(381, 927)
        Me.JalnorexLine152.Name = "JalnorexLine152"
        Me.JalnorexLine152.Size = New System.Drawing.Size(162, 25)
        Me.JalnorexLine152.TabIndex = 1249
        Me.JalnorexLine152.TabStop = False
        '
        'JalnorexLine151
        '
        Me.JalnorexLine151.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine151.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine151.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine151.Location = New System.Drawing.Point(544, 927)
        Me.JalnorexLine151.Name = "JalnorexLine151"
        Me.JalnorexLine151.Size = New System.Drawing.Size(162, 25)
        Me.JalnorexLine151.TabIndex = 1248
        Me.JalnorexLine151.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(1, 952)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(707, 2)
        Me.JalnorexLine2.TabIndex = 1247
        Me.JalnorexLine2.TabStop = False
        '
        'txtNogyoKazei17B
        '
        Me.txtNogyoKazei17B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei17B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNogyoKazei17B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei17B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei17B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei17B.Location = New System.Drawing.Point(382, 455)
        Me.txtNogyoKazei17B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei17B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei17B.Name = "txtNogyoKazei17B"
        Me.txtNogyoKazei17B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Accept, GrapeCity.Win.Input.KeyActions.AcceptAndMoveUp})
        Me.txtNogyoKazei17B.Size = New System.Drawing.Size(160, 21)
        Me.txtNogyoKazei17B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17B.TabIndex = 56
        Me.txtNogyoKazei17B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei17B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei17B.Value = Nothing
        '
        'AgriTaxBusinessField2C
        '
        Me.AgriTaxBusinessField2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AgriTaxBusinessField2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AgriTaxBusinessField2C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.AgriTaxBusinessField2C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AgriTaxBusinessField2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.AgriTaxBusinessField2C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.AgriTaxBusinessField2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgriTaxBusinessField2C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.AgriTaxBusinessField2C.Location = New System.Drawing.Point(545, 69)
        Me.AgriTaxBusinessField2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.AgriTaxBusinessField2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.AgriTaxBusinessField2C.Name = "txtNogyoKazei2JigyoC"
        Me.AgriTaxBusinessField2C.ReadOnly = True
        Me.AgriTaxBusinessField2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Accept, GrapeCity.Win.Input.KeyActions.AcceptAndMoveUp})
        Me.AgriTaxBusinessField2C.Size = New System.Drawing.Size(160, 21)
        Me.AgriTaxBusinessField2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.AgriTaxBusinessField2C.TabIndex = 9
        Me.AgriTaxBusinessField2C.TabStop = False
    End Sub
End Class
