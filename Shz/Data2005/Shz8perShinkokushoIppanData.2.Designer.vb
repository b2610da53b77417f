Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz8perShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perShinkokushoIppanDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnShinkokushoSofuKbn = New Global.System.Data.DataColumn("ShinkokushoSofuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShinkokushoSofuKbn)
            Me.columnShokan = New Global.System.Data.DataColumn("Shokan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokan)
            Me.columnYohi = New Global.System.Data.DataColumn("Yohi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYohi)
            Me.columnZeimuShochoName = New Global.System.Data.DataColumn("ZeimuShochoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeimuShochoName)
            Me.columnZeimuShochoNameKbn = New Global.System.Data.DataColumn("ZeimuShochoNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeimuShochoNameKbn)
            Me.columnNozeichiAddressInyoMotoKbn = New Global.System.Data.DataColumn("NozeichiAddressInyoMotoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiAddressInyoMotoKbn)
            Me.columnNozeichiAddress1 = New Global.System.Data.DataColumn("NozeichiAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiAddress1)
            Me.columnNozeichiAddress2 = New Global.System.Data.DataColumn("NozeichiAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiAddress2)
            Me.columnNozeichiAddressKbn = New Global.System.Data.DataColumn("NozeichiAddressKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiAddressKbn)
            Me.columnNozeichiTel = New Global.System.Data.DataColumn("NozeichiTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiTel)
            Me.columnNozeichiTelKbn = New Global.System.Data.DataColumn("NozeichiTelKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiTelKbn)
            Me.columnYagoFurigana = New Global.System.Data.DataColumn("YagoFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYagoFurigana)
            Me.columnYagoFuriganaKbn = New Global.System.Data.DataColumn("YagoFuriganaKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYagoFuriganaKbn)
            Me.columnYago = New Global.System.Data.DataColumn("Yago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYago)
            Me.columnYagoKbn = New Global.System.Data.DataColumn("YagoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYagoKbn)
            Me.columnDaihyoshaFurigana = New Global.System.Data.DataColumn("DaihyoshaFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaFurigana)
            Me.columnDaihyoshaFuriganaKbn = New Global.System.Data.DataColumn("DaihyoshaFuriganaKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaFuriganaKbn)
            Me.columnDaihyoshaName = New Global.System.Data.DataColumn("DaihyoshaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaName)
            Me.columnDaihyoshaNameKbn = New Global.System.Data.DataColumn("DaihyoshaNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaNameKbn)
            Me.columnKeiriTantoshaName = New Global.System.Data.DataColumn("KeiriTantoshaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeiriTantoshaName)
            Me.columnKeiriTantoshaNameKbn = New Global.System.Data.DataColumn("KeiriTantoshaNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeiriTantoshaNameKbn)
            Me.columnFromKazeiKikan = New Global.System.Data.DataColumn("FromKazeiKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKazeiKikan)
            Me.columnToKazeiKikan = New Global.System.Data.DataColumn("ToKazeiKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKazeiKikan)
            Me.columnShinkokushoKbn = New Global.System.Data.DataColumn("ShinkokushoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShinkokushoKbn)
            Me.columnFromChukanShinkokuKikan = New Global.System.Data.DataColumn("FromChukanShinkokuKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromChukanShinkokuKikan)
            Me.columnToChukanShinkokuKikan = New Global.System.Data.DataColumn("ToChukanShinkokuKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToChukanShinkokuKikan)
            Me.columnIppanKingaku1 = New Global.System.Data.DataColumn("IppanKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku1)
            Me.columnIppanKingaku1Kbn = New Global.System.Data.DataColumn("IppanKingaku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku1Kbn)
            Me.columnIppanKingaku2 = New Global.System.Data.DataColumn("IppanKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku2)
            Me.columnIppanKingaku2Kbn = New Global.System.Data.DataColumn("IppanKingaku2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku2Kbn)
            Me.columnIppanKingaku3 = New Global.System.Data.DataColumn("IppanKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku3)
            Me.columnIppanKingaku3Kbn = New Global.System.Data.DataColumn("IppanKingaku3Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku3Kbn)
            Me.columnIppanKingaku4 = New Global.System.Data.DataColumn("IppanKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku4)
            Me.columnIppanKingaku4Kbn = New Global.System.Data.DataColumn("IppanKingaku4Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku4Kbn)
            Me.columnIppanKingaku5 = New Global.System.Data.DataColumn("IppanKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku5)
            Me.columnIppanKingaku5Kbn = New Global.System.Data.DataColumn("IppanKingaku5Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku5Kbn)
            Me.columnIppanKingaku6 = New Global.System.Data.DataColumn("IppanKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku6)
            Me.columnIppanKingaku6Kbn = New Global.System.Data.DataColumn("IppanKingaku6Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku6Kbn)
            Me.columnIppanKingaku7 = New Global.System.Data.DataColumn("IppanKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku7)
            Me.columnIppanKingaku8 = New Global.System.Data.DataColumn("IppanKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku8)
            Me.columnIppanKingaku9 = New Global.System.Data.DataColumn("IppanKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku9)
            Me.columnIppanKingaku10 = New Global.System.Data.DataColumn("IppanKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku10)
            Me.columnIppanKingaku11 = New Global.System.Data.DataColumn("IppanKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku11)
            Me.columnIppanKingaku12 = New Global.System.Data.DataColumn("IppanKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku12)
            Me.columnIppanKingaku13 = New Global.System.Data.DataColumn("IppanKingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku13)
            Me.columnIppanKingaku14 = New Global.System.Data.DataColumn("IppanKingaku14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku14)
            Me.columnIppanKingaku15 = New Global.System.Data.DataColumn("IppanKingaku15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku15)
            Me.columnIppanKingaku15Kbn = New Global.System.Data.DataColumn("IppanKingaku15Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku15Kbn)
            Me.columnIppanKingaku16 = New Global.System.Data.DataColumn("IppanKingaku16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku16)
            Me.columnIppanKingaku16Kbn = New Global.System.Data.DataColumn("IppanKingaku16Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku16Kbn)
            Me.columnIppanKingaku17 = New Global.System.Data.DataColumn("IppanKingaku17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku17)
            Me.columnIppanKingaku17Kbn = New Global.System.Data.DataColumn("IppanKingaku17Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku17Kbn)
            Me.columnIppanKingaku18 = New Global.System.Data.DataColumn("IppanKingaku18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku18)
            Me.columnIppanKingaku18Kbn = New Global.System.Data.DataColumn("IppanKingaku18Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku18Kbn)
            Me.columnIppanKingaku19 = New Global.System.Data.DataColumn("IppanKingaku19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku19)
            Me.columnIppanKingaku20 = New Global.System.Data.DataColumn("IppanKingaku20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku20)
            Me.columnIppanKingaku21 = New Global.System.Data.DataColumn("IppanKingaku21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku21)
            Me.columnIppanKingaku22 = New Global.System.Data.DataColumn("IppanKingaku22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku22)
            Me.columnIppanKingaku23 = New Global.System.Data.DataColumn("IppanKingaku23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku23)
            Me.columnIppanKingaku24 = New Global.System.Data.DataColumn("IppanKingaku24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku24)
            Me.columnIppanKingaku25 = New Global.System.Data.DataColumn("IppanKingaku25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku25)
            Me.columnIppanKingaku26 = New Global.System.Data.DataColumn("IppanKingaku26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku26)
            Me.columnKappuKijunYuko = New Global.System.Data.DataColumn("KappuKijunYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKappuKijunYuko)
            Me.columnKappuKijunMuko = New Global.System.Data.DataColumn("KappuKijunMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKappuKijunMuko)
            Me.columnNobebaraiKijunYuko = New Global.System.Data.DataColumn("NobebaraiKijunYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNobebaraiKijunYuko)
            Me.columnNobebaraiKijunMuko = New Global.System.Data.DataColumn("NobebaraiKijunMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNobebaraiKijunMuko)
            Me.columnKojiShinkoKijunYuko = New Global.System.Data.DataColumn("KojiShinkoKijunYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojiShinkoKijunYuko)
            Me.columnKojiShinkoKijunMuko = New Global.System.Data.DataColumn("KojiShinkoKijunMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojiShinkoKijunMuko)
            Me.columnGenkinShugiYuko = New Global.System.Data.DataColumn("GenkinShugiYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenkinShugiYuko)
            Me.columnGenkinShugiMuko = New Global.System.Data.DataColumn("GenkinShugiMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenkinShugiMuko)
            Me.columnTokureiYuko = New Global.System.Data.DataColumn("TokureiYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiYuko)
            Me.columnTokureiMuko = New Global.System.Data.DataColumn("TokureiMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiMuko)
            Me.columnKoujoZeigakuCalc = New Global.System.Data.DataColumn("KoujoZeigakuCalc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujoZeigakuCalc)
            Me.columnKijunkikanKazeiuriage = New Global.System.Data.DataColumn("KijunkikanKazeiuriage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKijunkikanKazeiuriage)
            Me.columnKazeiHyojun3PKingaku = New Global.System.Data.DataColumn("KazeiHyojun3PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojun3PKingaku)
            Me.columnKazeiHyojun3PKingakuKbn = New Global.System.Data.DataColumn("KazeiHyojun3PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojun3PKingakuKbn)
            Me.columnKazeiHyojun4PKingaku = New Global.System.Data.DataColumn("KazeiHyojun4PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojun4PKingaku)
            Me.columnKazeiHyojun4PKingakuKbn = New Global.System.Data.DataColumn("KazeiHyojun4PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojun4PKingakuKbn)
            Me.columnKazeiHyojun6_3PKingaku = New Global.System.Data.DataColumn("KazeiHyojun6_3PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojun6_3PKingaku)
            Me.columnKazeiHyojun6_3PKingakuKbn = New Global.System.Data.DataColumn("KazeiHyojun6_3PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojun6_3PKingakuKbn)
            Me.columnKazeiHyojunBlankKbn = New Global.System.Data.DataColumn("KazeiHyojunBlankKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojunBlankKbn)
            Me.columnKazeiHyojunBlankKingaku = New Global.System.Data.DataColumn("KazeiHyojunBlankKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojunBlankKingaku)
            Me.columnShohizei3PKingaku = New Global.System.Data.DataColumn("Shohizei3PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei3PKingaku)
            Me.columnShohizei3PKingakuKbn = New Global.System.Data.DataColumn("Shohizei3PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei3PKingakuKbn)
            Me.columnShohizei4PKingaku = New Global.System.Data.DataColumn("Shohizei4PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei4PKingaku)
            Me.columnShohizei4PKingakuKbn = New Global.System.Data.DataColumn("Shohizei4PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei4PKingakuKbn)
            Me.columnShohizei6_3PKingaku = New Global.System.Data.DataColumn("Shohizei6_3PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei6_3PKingaku)
            Me.columnShohizei6_3PKingakuKbn = New Global.System.Data.DataColumn("Shohizei6_3PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei6_3PKingakuKbn)
            Me.columnShohizeiBlankKingaku = New Global.System.Data.DataColumn("ShohizeiBlankKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiBlankKingaku)
            Me.columnChihoShohizei4PKingaku = New Global.System.Data.DataColumn("ChihoShohizei4PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoShohizei4PKingaku)
            Me.columnChihoShohizei4PKingakuKbn = New Global.System.Data.DataColumn("ChihoShohizei4PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoShohizei4PKingakuKbn)
            Me.columnChihoShohizei6_3PKingaku = New Global.System.Data.DataColumn("ChihoShohizei6_3PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoShohizei6_3PKingaku)
            Me.columnChihoShohizei6_3PKingakuKbn = New Global.System.Data.DataColumn("ChihoShohizei6_3PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoShohizei6_3PKingakuKbn)
            Me.columnChihoShohizeiBlankKbn = New Global.System.Data.DataColumn("ChihoShohizeiBlankKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoShohizeiBlankKbn)
            Me.columnChihoShohizeiBlankKingaku = New Global.System.Data.DataColumn("ChihoShohizeiBlankKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoShohizeiBlankKingaku)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
            Me.columnBankKbn = New Global.System.Data.DataColumn("BankKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankKbn)
            Me.columnShitenName = New Global.System.Data.DataColumn("ShitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShitenName)
            Me.columnShitenNameKbn = New Global.System.Data.DataColumn("ShitenNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShitenNameKbn)
            Me.columnShitenKbn = New Global.System.Data.DataColumn("ShitenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShitenKbn)
            Me.columnYokinName = New Global.System.Data.DataColumn("YokinName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokinName)
            Me.columnKozaBango = New Global.System.Data.DataColumn("KozaBango", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaBango)
            Me.columnKozaBangoKbn = New Global.System.Data.DataColumn("KozaBangoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaBangoKbn)
            Me.columnYubinkyokuName = New Global.System.Data.DataColumn("YubinkyokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYubinkyokuName)
            Me.columnYokinNo1 = New Global.System.Data.DataColumn("YokinNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokinNo1)
            Me.columnYokinNo2 = New Global.System.Data.DataColumn("YokinNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokinNo2)
            Me.columnRangaiUpper1 = New Global.System.Data.DataColumn("RangaiUpper1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangaiUpper1)
            Me.columnRangaiUpper2 = New Global.System.Data.DataColumn("RangaiUpper2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangaiUpper2)
            Me.columnRangaiLower1 = New Global.System.Data.DataColumn("RangaiLower1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangaiLower1)
            Me.columnRangaiLower2 = New Global.System.Data.DataColumn("RangaiLower2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangaiLower2)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Shz8perShinkokushoIppanDataKey2", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
        End Sub
        
        Public Function NewT_Shz8perShinkokushoIppanRow() As T_Shz8perShinkokushoIppanRow
            Return CType(Me.NewRow,T_Shz8perShinkokushoIppanRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz8perShinkokushoIppanRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz8perShinkokushoIppanRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Shz8perShinkokushoIppanRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Shz8perShinkokushoIppanRowChanged(Me, New T_Shz8perShinkokushoIppanRowChangeEvent(CType(e.Row,T_Shz8perShinkokushoIppanRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Shz8perShinkokushoIppanRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Shz8perShinkokushoIppanRowChanging(Me, New T_Shz8perShinkokushoIppanRowChangeEvent(CType(e.Row,T_Shz8perShinkokushoIppanRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Shz8perShinkokushoIppanRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Shz8perShinkokushoIppanRowDeleted(Me, New T_Shz8perShinkokushoIppanRowChangeEvent(CType(e.Row,T_Shz8perShinkokushoIppanRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz8perShinkokushoIppanRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz8perShinkokushoIppanRowDeleting(Me, New T_Shz8perShinkokushoIppanRowChangeEvent(CType(e.Row,T_Shz8perShinkokushoIppanRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveT_Shz8perShinkokushoIppanRow(ByVal row As T_Shz8perShinkokushoIppanRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class T_Shz8perShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz8perShinkokushoIppan As T_Shz8perShinkokushoIppanDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz8perShinkokushoIppan = CType(Me.Table,T_Shz8perShinkokushoIppanDataTable)
        End Sub
        
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableT_Shz8perShinkokushoIppan.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShinkokushoSofuKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokushoSofuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShokan() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ShokanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ShokanColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
