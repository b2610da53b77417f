Option Strict Off
Option Explicit On

Imports System

Partial Public Class ShzShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzShinkokushoKaniDataTable
        Inherits Global.System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNaibuID)
            Me.columnShinkokushoSofuKbn = New Global.System.Data.DataColumn("ShinkokushoSofuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShinkokushoSofuKbn)
            Me.columnShokan = New Global.System.Data.DataColumn("Shokan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShokan)
            Me.columnYohi = New Global.System.Data.DataColumn("Yohi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYohi)
            Me.columnZeimuShochoName = New Global.System.Data.DataColumn("ZeimuShochoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZeimuShochoName)
            Me.columnZeimuShochoNameKbn = New Global.System.Data.DataColumn("ZeimuShochoNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZeimuShochoNameKbn)
            Me.columnNozeichiAddressInyoMotoKbn = New Global.System.Data.DataColumn("NozeichiAddressInyoMotoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNozeichiAddressInyoMotoKbn)
            Me.columnNozeichiAddress1 = New Global.System.Data.DataColumn("NozeichiAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNozeichiAddress1)
            Me.columnNozeichiAddress2 = New Global.System.Data.DataColumn("NozeichiAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNozeichiAddress2)
            Me.columnNozeichiAddressKbn = New Global.System.Data.DataColumn("NozeichiAddressKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNozeichiAddressKbn)
            Me.columnNozeichiTel = New Global.System.Data.DataColumn("NozeichiTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNozeichiTel)
            Me.columnNozeichiTelKbn = New Global.System.Data.DataColumn("NozeichiTelKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNozeichiTelKbn)
            Me.columnYagoFurigana = New Global.System.Data.DataColumn("YagoFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYagoFurigana)
            Me.columnYagoFuriganaKbn = New Global.System.Data.DataColumn("YagoFuriganaKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYagoFuriganaKbn)
            Me.columnYago = New Global.System.Data.DataColumn("Yago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYago)
            Me.columnYagoKbn = New Global.System.Data.DataColumn("YagoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYagoKbn)
            Me.columnDaihyoshaFurigana = New Global.System.Data.DataColumn("DaihyoshaFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDaihyoshaFurigana)
            Me.columnDaihyoshaFuriganaKbn = New Global.System.Data.DataColumn("DaihyoshaFuriganaKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDaihyoshaFuriganaKbn)
            Me.columnDaihyoshaName = New Global.System.Data.DataColumn("DaihyoshaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDaihyoshaName)
            Me.columnDaihyoshaNameKbn = New Global.System.Data.DataColumn("DaihyoshaNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDaihyoshaNameKbn)
            Me.columnKeiriTantoshaName = New Global.System.Data.DataColumn("KeiriTantoshaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKeiriTantoshaName)
            Me.columnKeiriTantoshaNameKbn = New Global.System.Data.DataColumn("KeiriTantoshaNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKeiriTantoshaNameKbn)
            Me.columnFromKazeiKikan = New Global.System.Data.DataColumn("FromKazeiKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFromKazeiKikan)
            Me.columnToKazeiKikan = New Global.System.Data.DataColumn("ToKazeiKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnToKazeiKikan)
            Me.columnShinkokushoKbn = New Global.System.Data.DataColumn("ShinkokushoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShinkokushoKbn)
            Me.columnFromChukanShinkokuKikan = New Global.System.Data.DataColumn("FromChukanShinkokuKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFromChukanShinkokuKikan)
            Me.columnToChukanShinkokuKikan = New Global.System.Data.DataColumn("ToChukanShinkokuKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnToChukanShinkokuKikan)
            Me.columnKaniKingaku1 = New Global.System.Data.DataColumn("KaniKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku1)
            Me.columnKaniKingaku1Kbn = New Global.System.Data.DataColumn("KaniKingaku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku1Kbn)
            Me.columnKaniKingaku2 = New Global.System.Data.DataColumn("KaniKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku2)
            Me.columnKaniKingaku2Kbn = New Global.System.Data.DataColumn("KaniKingaku2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku2Kbn)
            Me.columnKaniKingaku3 = New Global.System.Data.DataColumn("KaniKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku3)
            Me.columnKaniKingaku3Kbn = New Global.System.Data.DataColumn("KaniKingaku3Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku3Kbn)
            Me.columnKaniKingaku4 = New Global.System.Data.DataColumn("KaniKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku4)
            Me.columnKaniKingaku4Kbn = New Global.System.Data.DataColumn("KaniKingaku4Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku4Kbn)
            Me.columnKaniKingaku5 = New Global.System.Data.DataColumn("KaniKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku5)
            Me.columnKaniKingaku5Kbn = New Global.System.Data.DataColumn("KaniKingaku5Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku5Kbn)
            Me.columnKaniKingaku6 = New Global.System.Data.DataColumn("KaniKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku6)
            Me.columnKaniKingaku7 = New Global.System.Data.DataColumn("KaniKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku7)
            Me.columnKaniKingaku8 = New Global.System.Data.DataColumn("KaniKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku8)
            Me.columnKaniKingaku9 = New Global.System.Data.DataColumn("KaniKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku9)
            Me.columnKaniKingaku10 = New Global.System.Data.DataColumn("KaniKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku10)
            Me.columnKaniKingaku11 = New Global.System.Data.DataColumn("KaniKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku11)
            Me.columnKaniKingaku12 = New Global.System.Data.DataColumn("KaniKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku12)
            Me.columnKaniKingaku13 = New Global.System.Data.DataColumn("KaniKingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku13)
            Me.columnKaniKingaku14 = New Global.System.Data.DataColumn("KaniKingaku14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku14)
            Me.columnKaniKingaku15 = New Global.System.Data.DataColumn("KaniKingaku15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku15)
            Me.columnKaniKingaku15Kbn = New Global.System.Data.DataColumn("KaniKingaku15Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku15Kbn)
            Me.columnKaniKingaku16 = New Global.System.Data.DataColumn("KaniKingaku16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku16)
            Me.columnKaniKingaku17 = New Global.System.Data.DataColumn("KaniKingaku17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku17)
            Me.columnKaniKingaku18 = New Global.System.Data.DataColumn("KaniKingaku18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku18)
            Me.columnKaniKingaku19 = New Global.System.Data.DataColumn("KaniKingaku19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku19)
            Me.columnKaniKingaku20 = New Global.System.Data.DataColumn("KaniKingaku20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku20)
            Me.columnKaniKingaku21 = New Global.System.Data.DataColumn("KaniKingaku21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku21)
            Me.columnKaniKingaku22 = New Global.System.Data.DataColumn("KaniKingaku22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku22)
            Me.columnKaniKingaku23 = New Global.System.Data.DataColumn("KaniKingaku23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku23)
            Me.columnKaniKingaku24 = New Global.System.Data.DataColumn("KaniKingaku24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku24)
            Me.columnKaniKingaku25 = New Global.System.Data.DataColumn("KaniKingaku25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku25)
            Me.columnKaniKingaku26 = New Global.System.Data.DataColumn("KaniKingaku26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKaniKingaku26)
            Me.columnKappuKijunYuko = New Global.System.Data.DataColumn("KappuKijunYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKappuKijunYuko)
            Me.columnKappuKijunMuko = New Global.System.Data.DataColumn("KappuKijunMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKappuKijunMuko)
            Me.columnNobebaraiKijunYuko = New Global.System.Data.DataColumn("NobebaraiKijunYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNobebaraiKijunYuko)
            Me.columnNobebaraiKijunMuko = New Global.System.Data.DataColumn("NobebaraiKijunMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNobebaraiKijunMuko)
            Me.columnKojiShinkoKijunYuko = New Global.System.Data.DataColumn("KojiShinkoKijunYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKojiShinkoKijunYuko)
            Me.columnKojiShinkoKijunMuko = New Global.System.Data.DataColumn("KojiShinkoKijunMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKojiShinkoKijunMuko)
            Me.columnGenkinShugiYuko = New Global.System.Data.DataColumn("GenkinShugiYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGenkinShugiYuko)
            Me.columnGenkinShugiMuko = New Global.System.Data.DataColumn("GenkinShugiMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGenkinShugiMuko)
            Me.columnTokureiYuko = New Global.System.Data.DataColumn("TokureiYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTokureiYuko)
            Me.columnTokureiMuko = New Global.System.Data.DataColumn("TokureiMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTokureiMuko)
            Me.columnKazeiUriage1Kingaku = New Global.System.Data.DataColumn("KazeiUriage1Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriage1Kingaku)
            Me.columnKazeiUriage1Rate = New Global.System.Data.DataColumn("KazeiUriage1Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriage1Rate)
            Me.columnKazeiUriage1RateKbn = New Global.System.Data.DataColumn("KazeiUriage1RateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriage1RateKbn)
            Me.columnKazeiUriage2Kingaku = New Global.System.Data.DataColumn("KazeiUriage2Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriage2Kingaku)
            Me.columnKazeiUriage2Rate = New Global.System.Data.DataColumn("KazeiUriage2Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriage2Rate)
            Me.columnKazeiUriage2RateKbn = New Global.System.Data.DataColumn("KazeiUriage2RateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriage2RateKbn)
            Me.columnKazeiUriage3Kingaku = New Global.System.Data.DataColumn("KazeiUriage3Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriage3Kingaku)
            Me.columnKazeiUriage3Rate = New Global.System.Data.DataColumn("KazeiUriage3Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriage3Rate)
            Me.columnKazeiUriage3RateKbn = New Global.System.Data.DataColumn("KazeiUriage3RateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriage3RateKbn)
            Me.columnKazeiUriage4Kingaku = New Global.System.Data.DataColumn("KazeiUriage4Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriage4Kingaku)
            Me.columnKazeiUriage4Rate = New Global.System.Data.DataColumn("KazeiUriage4Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriage4Rate)
            Me.columnKazeiUriage4RateKbn = New Global.System.Data.DataColumn("KazeiUriage4RateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriage4RateKbn)
            Me.columnKazeiUriage5Kingaku = New Global.System.Data.DataColumn("KazeiUriage5Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriage5Kingaku)
            Me.columnKazeiUriage5Rate = New Global.System.Data.DataColumn("KazeiUriage5Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriage5Rate)
            Me.columnKazeiUriage5RateKbn = New Global.System.Data.DataColumn("KazeiUriage5RateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriage5RateKbn)
            Me.columnKazeiUriagekei = New Global.System.Data.DataColumn("KazeiUriagekei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriagekei)
            Me.columnKazeiUriagekeiKbn = New Global.System.Data.DataColumn("KazeiUriagekeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiUriagekeiKbn)
            Me.columnTokureitekiyoYuko = New Global.System.Data.DataColumn("TokureitekiyoYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTokureitekiyoYuko)
            Me.columnTokureitekiyoMuko = New Global.System.Data.DataColumn("TokureitekiyoMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTokureitekiyoMuko)
            Me.columnKazeiHyojun4PKingaku = New Global.System.Data.DataColumn("KazeiHyojun4PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiHyojun4PKingaku)
            Me.columnKazeiHyojun3PKingaku = New Global.System.Data.DataColumn("KazeiHyojun3PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiHyojun3PKingaku)
            Me.columnKazeiHyojunBlankName = New Global.System.Data.DataColumn("KazeiHyojunBlankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiHyojunBlankName)
            Me.columnKazeiHyojunBlankKingaku = New Global.System.Data.DataColumn("KazeiHyojunBlankKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKazeiHyojunBlankKingaku)
            Me.columnShohizei4PKingaku = New Global.System.Data.DataColumn("Shohizei4PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShohizei4PKingaku)
            Me.columnShohizei3PKingaku = New Global.System.Data.DataColumn("Shohizei3PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShohizei3PKingaku)
            Me.columnShohizeiBlankName = New Global.System.Data.DataColumn("ShohizeiBlankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShohizeiBlankName)
            Me.columnShohizeiBlankKingaku = New Global.System.Data.DataColumn("ShohizeiBlankKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShohizeiBlankKingaku)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBankName)
            Me.columnBankKbn = New Global.System.Data.DataColumn("BankKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBankKbn)
            Me.columnShitenName = New Global.System.Data.DataColumn("ShitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShitenName)
            Me.columnShitenNameKbn = New Global.System.Data.DataColumn("ShitenNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShitenNameKbn)
            Me.columnShitenKbn = New Global.System.Data.DataColumn("ShitenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShitenKbn)
            Me.columnYokinName = New Global.System.Data.DataColumn("YokinName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYokinName)
            Me.columnKozaBango = New Global.System.Data.DataColumn("KozaBango", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKozaBango)
            Me.columnKozaBangoKbn = New Global.System.Data.DataColumn("KozaBangoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKozaBangoKbn)
            Me.columnYubinkyokuName = New Global.System.Data.DataColumn("YubinkyokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYubinkyokuName)
            Me.columnYokinNo1 = New Global.System.Data.DataColumn("YokinNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYokinNo1)
            Me.columnYokinNo2 = New Global.System.Data.DataColumn("YokinNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYokinNo2)
            Me.columnRangaiUpper1 = New Global.System.Data.DataColumn("RangaiUpper1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRangaiUpper1)
            Me.columnRangaiUpper2 = New Global.System.Data.DataColumn("RangaiUpper2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRangaiUpper2)
            Me.columnRangaiLower1 = New Global.System.Data.DataColumn("RangaiLower1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRangaiLower1)
            Me.columnRangaiLower2 = New Global.System.Data.DataColumn("RangaiLower2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRangaiLower2)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ShzShinkokushoKaniDataKey1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnRowVersion.ReadOnly = true
        End Sub
        
        Public Function NewT_ShzShinkokushoKaniRow() As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow
            Return CType(Me.NewRow,ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzShinkokushoKaniRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_ShzShinkokushoKaniRowChanged(Me, New T_ShzShinkokushoKaniRowChangeEvent(CType(e.Row,T_ShzShinkokushoKaniRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_ShzShinkokushoKaniRowChanging(Me, New T_ShzShinkokushoKaniRowChangeEvent(CType(e.Row,T_ShzShinkokushoKaniRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_ShzShinkokushoKaniRowDeleted(Me, New T_ShzShinkokushoKaniRowChangeEvent(CType(e.Row,T_ShzShinkokushoKaniRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_ShzShinkokushoKaniRowDeleting(Me, New T_ShzShinkokushoKaniRowChangeEvent(CType(e.Row,T_ShzShinkokushoKaniRow), e.Action))
        End Sub
        
        Public Sub RemoveT_ShzShinkokushoKaniRow(ByVal row As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class T_ShzShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzShinkokushoKani As T_ShzShinkokushoKaniDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzShinkokushoKani = CType(Me.Table,T_ShzShinkokushoKaniDataTable)
        End Sub
        
        Public Property NJimushoID As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID As String
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.JimushoIDColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Property NNaibuID. この列の実際の型は int です。
        '''</summary>
        Public Property NNaibuID As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Property NaibuID. この列の実際の型は int です。
        '''</summary>
        Public Property NaibuID As Integer
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzShinkokushoKani.NaibuIDColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Property NShinkokushoSofuKbn. この列の実際の型は bit です。
        '''</summary>
        Public Property NShinkokushoSofuKbn As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Property ShinkokushoSofuKbn. この列の実際の型は bit です。
        '''</summary>
        Public Property ShinkokushoSofuKbn As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Property NShokan. この列の実際の型は varchar (MAX) です。
        '''</summary>
        Public Property NShokan As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.ShokanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShokanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Property Shokan. この列の実際の型は varchar (MAX) です。
        '''</summary>
        Public Property Shokan As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.ShokanColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShokanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Property NYohi. この列の実際の型は varchar (MAX) です。
        '''</summary>
        Public Property NYohi As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.YohiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YohiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
