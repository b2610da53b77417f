Partial Public Class Shz6ShuShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_Shz6ShuShinkokushoKaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz6ShuShinkokushoKaniRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnShinkokushoSofuKbn As Global.System.Data.DataColumn
        
        Private columnShokan As Global.System.Data.DataColumn
        
        Private columnYohi As Global.System.Data.DataColumn
        
        Private columnZeimuShochoName As Global.System.Data.DataColumn
        
        Private columnZeimuShochoNameKbn As Global.System.Data.DataColumn
        
        Private columnNozeichiAddressInyoMotoKbn As Global.System.Data.DataColumn
        
        Private columnNozeichiAddress1 As Global.System.Data.DataColumn
        
        Private columnNozeichiAddress2 As Global.System.Data.DataColumn
        
        Private columnNozeichiAddressKbn As Global.System.Data.DataColumn
        
        Private columnNozeichiTel As Global.System.Data.DataColumn
        
        Private columnNozeichiTelKbn As Global.System.Data.DataColumn
        
        Private columnYagoFurigana As Global.System.Data.DataColumn
        
        Private columnYagoFuriganaKbn As Global.System.Data.DataColumn
        
        Private columnYago As Global.System.Data.DataColumn
        
        Private columnYagoKbn As Global.System.Data.DataColumn
        
        Private columnDaihyoshaFurigana As Global.System.Data.DataColumn
        
        Private columnDaihyoshaFuriganaKbn As Global.System.Data.DataColumn
        
        Private columnDaihyoshaName As Global.System.Data.DataColumn
        
        Private columnDaihyoshaNameKbn As Global.System.Data.DataColumn
        
        Private columnKeiriTantoshaName As Global.System.Data.DataColumn
        
        Private columnKeiriTantoshaNameKbn As Global.System.Data.DataColumn
        
        Private columnFromKazeiKikan As Global.System.Data.DataColumn
        
        Private columnToKazeiKikan As Global.System.Data.DataColumn
        
        Private columnShinkokushoKbn As Global.System.Data.DataColumn
        
        Private columnFromChukanShinkokuKikan As Global.System.Data.DataColumn
        
        Private columnToChukanShinkokuKikan As Global.System.Data.DataColumn
        
        Private columnKaniKingaku1 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku1Kbn As Global.System.Data.DataColumn
        
        Private columnKaniKingaku2 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku2Kbn As Global.System.Data.DataColumn
        
        Private columnKaniKingaku3 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku3Kbn As Global.System.Data.DataColumn
        
        Private columnKaniKingaku4 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku4Kbn As Global.System.Data.DataColumn
        
        Private columnKaniKingaku5 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku5Kbn As Global.System.Data.DataColumn
        
        Private columnKaniKingaku6 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku6Kbn As Global.System.Data.DataColumn
        
        Private columnKaniKingaku7 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku8 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku9 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku10 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku11 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku12 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku13 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku14 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku15 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku15Kbn As Global.System.Data.DataColumn
        
        Private columnKaniKingaku16 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku17 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku17Kbn As Global.System.Data.DataColumn
        
        Private columnKaniKingaku18 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku18Kbn As Global.System.Data.DataColumn
        
        Private columnKaniKingaku19 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku20 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku21 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku22 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku23 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku24 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku25 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku26 As Global.System.Data.DataColumn
        
        Private columnKappuKijunYuko As Global.System.Data.DataColumn
        
        Private columnKappuKijunMuko As Global.System.Data.DataColumn
        
        Private columnNobebaraiKijunYuko As Global.System.Data.DataColumn
        
        Private columnNobebaraiKijunMuko As Global.System.Data.DataColumn
        
        Private columnKojiShinkoKijunYuko As Global.System.Data.DataColumn
        
        Private columnKojiShinkoKijunMuko As Global.System.Data.DataColumn
        
        Private columnGenkinShugiYuko As Global.System.Data.DataColumn
        
        Private columnGenkinShugiMuko As Global.System.Data.DataColumn
        
        Private columnTokureiYuko As Global.System.Data.DataColumn
        
        Private columnTokureiMuko As Global.System.Data.DataColumn
        
        Private columnKazeiUriage1Kingaku As Global.System.Data.DataColumn
        
        Private columnKazeiUriage1KingakuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage1Rate As Global.System.Data.DataColumn
        
        Private columnKazeiUriage1RateKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage2Kingaku As Global.System.Data.DataColumn
        
        Private columnKazeiUriage2KingakuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage2Rate As Global.System.Data.DataColumn
        
        Private columnKazeiUriage2RateKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage3Kingaku As Global.System.Data.DataColumn
        
        Private columnKazeiUriage3KingakuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage3Rate As Global.System.Data.DataColumn
        
        Private columnKazeiUriage3RateKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage4Kingaku As Global.System.Data.DataColumn
        
        Private columnKazeiUriage4KingakuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage4Rate As Global.System.Data.DataColumn
        
        Private columnKazeiUriage4RateKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage5Kingaku As Global.System.Data.DataColumn
        
        Private columnKazeiUriage5KingakuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage5Rate As Global.System.Data.DataColumn
        
        Private columnKazeiUriage5RateKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage6Kingaku As Global.System.Data.DataColumn
        
        Private columnKazeiUriage6KingakuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage6Rate As Global.System.Data.DataColumn
        
        Private columnKazeiUriage6RateKbn As Global.System.Data.DataColumn
        
        Private columnTokureitekiyoYuko As Global.System.Data.DataColumn
        
        Private columnTokureitekiyoMuko As Global.System.Data.DataColumn
        
        Private columnKazeiHyojun3PKingaku As Global.System.Data.DataColumn
        
        Private columnKazeiHyojun3PKingakuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiHyojun4PKingaku As Global.System.Data.DataColumn
        
        Private columnKazeiHyojun4PKingakuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiHyojun6_3PKingaku As Global.System.Data.DataColumn
        
        Private columnKazeiHyojun6_3PKingakuKbn As Global.System.Data.DataColumn
        
        Private columnShohizei3PKingaku As Global.System.Data.DataColumn
        
        Private columnShohizei3PKingakuKbn As Global.System.Data.DataColumn
        
        Private columnShohizei4PKingaku As Global.System.Data.DataColumn
        
        Private columnShohizei4PKingakuKbn As Global.System.Data.DataColumn
        
        Private columnShohizei6_3PKingaku As Global.System.Data.DataColumn
        
        Private columnShohizei6_3PKingakuKbn As Global.System.Data.DataColumn
        
        Private columnChihoShohizei4PKingaku As Global.System.Data.DataColumn
        
        Private columnChihoShohizei4PKingakuKbn As Global.System.Data.DataColumn
        
        Private columnChihoShohizei6_3PKingaku As Global.System.Data.DataColumn
        
        Private columnChihoShohizei6_3PKingakuKbn As Global.System.Data.DataColumn
        
        Private columnBankName As Global.System.Data.DataColumn
        
        Private columnBankKbn As Global.System.Data.DataColumn
        
        Private columnShitenName As Global.System.Data.DataColumn
        
        Private columnShitenNameKbn As Global.System.Data.DataColumn
        
        Private columnShitenKbn As Global.System.Data.DataColumn
        
        Private columnYokinName As Global.System.Data.DataColumn
        
        Private columnKozaBango As Global.System.Data.DataColumn
        
        Private columnKozaBangoKbn As Global.System.Data.DataColumn
        
        Private columnYubinkyokuName As Global.System.Data.DataColumn
        
        Private columnYokinNo1 As Global.System.Data.DataColumn
        
        Private columnYokinNo2 As Global.System.Data.DataColumn
        
        Private columnRangaiUpper1 As Global.System.Data.DataColumn
        
        Private columnRangaiUpper2 As Global.System.Data.DataColumn
        
        Private columnRangaiLower1 As Global.System.Data.DataColumn
        
        Private columnRangaiLower2 As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnShinkokushoSofuKbn = MyBase.Columns("ShinkokushoSofuKbn")
            Me.columnShokan = MyBase.Columns("Shokan")
            Me.columnYohi = MyBase.Columns("Yohi")
            Me.columnZeimuShochoName = MyBase.Columns("ZeimuShochoName")
            Me.columnZeimuShochoNameKbn = MyBase.Columns("ZeimuShochoNameKbn")
            Me.columnNozeichiAddressInyoMotoKbn = MyBase.Columns("NozeichiAddressInyoMotoKbn")
            Me.columnNozeichiAddress1 = MyBase.Columns("NozeichiAddress1")
            Me.columnNozeichiAddress2 = MyBase.Columns("NozeichiAddress2")
            Me.columnNozeichiAddressKbn = MyBase.Columns("NozeichiAddressKbn")
            Me.columnNozeichiTel = MyBase.Columns("NozeichiTel")
            Me.columnNozeichiTelKbn = MyBase.Columns("NozeichiTelKbn")
            Me.columnYagoFurigana = MyBase.Columns("YagoFurigana")
            Me.columnYagoFuriganaKbn = MyBase.Columns("YagoFuriganaKbn")
            Me.columnYago = MyBase.Columns("Yago")
            Me.columnYagoKbn = MyBase.Columns("YagoKbn")
            Me.columnDaihyoshaFurigana = MyBase.Columns("DaihyoshaFurigana")
            Me.columnDaihyoshaFuriganaKbn = MyBase.Columns("DaihyoshaFuriganaKbn")
            Me.columnDaihyoshaName = MyBase.Columns("DaihyoshaName")
            Me.columnDaihyoshaNameKbn = MyBase.Columns("DaihyoshaNameKbn")
            Me.columnKeiriTantoshaName = MyBase.Columns("KeiriTantoshaName")
            Me.columnKeiriTantoshaNameKbn = MyBase.Columns("KeiriTantoshaNameKbn")
            Me.columnFromKazeiKikan = MyBase.Columns("FromKazeiKikan")
            Me.columnToKazeiKikan = MyBase.Columns("ToKazeiKikan")
            Me.columnShinkokushoKbn = MyBase.Columns("ShinkokushoKbn")
            Me.columnFromChukanShinkokuKikan = MyBase.Columns("FromChukanShinkokuKikan")
            Me.columnToChukanShinkokuKikan = MyBase.Columns("ToChukanShinkokuKikan")
            Me.columnKaniKingaku1 = MyBase.Columns("KaniKingaku1")
            Me.columnKaniKingaku1Kbn = MyBase.Columns("KaniKingaku1Kbn")
            Me.columnKaniKingaku2 = MyBase.Columns("KaniKingaku2")
            Me.columnKaniKingaku2Kbn = MyBase.Columns("KaniKingaku2Kbn")
            Me.columnKaniKingaku3 = MyBase.Columns("KaniKingaku3")
            Me.columnKaniKingaku3Kbn = MyBase.Columns("KaniKingaku3Kbn")
            Me.columnKaniKingaku4 = MyBase.Columns("KaniKingaku4")
            Me.columnKaniKingaku4Kbn = MyBase.Columns("KaniKingaku4Kbn")
            Me.columnKaniKingaku5 = MyBase.Columns("KaniKingaku5")
            Me.columnKaniKingaku5Kbn = MyBase.Columns("KaniKingaku5Kbn")
            Me.columnKaniKingaku6 = MyBase.Columns("KaniKingaku6")
            Me.columnKaniKingaku6Kbn = MyBase.Columns("KaniKingaku6Kbn")
            Me.columnKaniKingaku7 = MyBase.Columns("KaniKingaku7")
            Me.columnKaniKingaku8 = MyBase.Columns("KaniKingaku8")
            Me.columnKaniKingaku9 = MyBase.Columns("KaniKingaku9")
            Me.columnKaniKingaku10 = MyBase.Columns("KaniKingaku10")
            Me.columnKaniKingaku11 = MyBase.Columns("KaniKingaku11")
            Me.columnKaniKingaku12 = MyBase.Columns("KaniKingaku12")
            Me.columnKaniKingaku13 = MyBase.Columns("KaniKingaku13")
            Me.columnKaniKingaku14 = MyBase.Columns("KaniKingaku14")
            Me.columnKaniKingaku15 = MyBase.Columns("KaniKingaku15")
            Me.columnKaniKingaku15Kbn = MyBase.Columns("KaniKingaku15Kbn")
            Me.columnKaniKingaku16 = MyBase.Columns("KaniKingaku16")
            Me.columnKaniKingaku17 = MyBase.Columns("KaniKingaku17")
            Me.columnKaniKingaku17Kbn = MyBase.Columns("KaniKingaku17Kbn")
            Me.columnKaniKingaku18 = MyBase.Columns("KaniKingaku18")
            Me.columnKaniKingaku18Kbn = MyBase.Columns("KaniKingaku18Kbn")
            Me.columnKaniKingaku19 = MyBase.Columns("KaniKingaku19")
            Me.columnKaniKingaku20 = MyBase.Columns("KaniKingaku20")
            Me.columnKaniKingaku21 = MyBase.Columns("KaniKingaku21")
            Me.columnKaniKingaku22 = MyBase.Columns("KaniKingaku22")
            Me.columnKaniKingaku23 = MyBase.Columns("KaniKingaku23")
            Me.columnKaniKingaku24 = MyBase.Columns("KaniKingaku24")
            Me.columnKaniKingaku25 = MyBase.Columns("KaniKingaku25")
            Me.columnKaniKingaku26 = MyBase.Columns("KaniKingaku26")
            Me.columnKappuKijunYuko = MyBase.Columns("KappuKijunYuko")
            Me.columnKappuKijunMuko = MyBase.Columns("KappuKijunMuko")
            Me.columnNobebaraiKijunYuko = MyBase.Columns("NobebaraiKijunYuko")
            Me.columnNobebaraiKijunMuko = MyBase.Columns("NobebaraiKijunMuko")
            Me.columnKojiShinkoKijunYuko = MyBase.Columns("KojiShinkoKijunYuko")
            Me.columnKojiShinkoKijunMuko = MyBase.Columns("KojiShinkoKijunMuko")
            Me.columnGenkinShugiYuko = MyBase.Columns("GenkinShugiYuko")
            Me.columnGenkinShugiMuko = MyBase.Columns("GenkinShugiMuko")
            Me.columnTokureiYuko = MyBase.Columns("TokureiYuko")
            Me.columnTokureiMuko = MyBase.Columns("TokureiMuko")
            Me.columnKazeiUriage1Kingaku = MyBase.Columns("KazeiUriage1Kingaku")
            Me.columnKazeiUriage1KingakuKbn = MyBase.Columns("KazeiUriage1KingakuKbn")
            Me.columnKazeiUriage1Rate = MyBase.Columns("KazeiUriage1Rate")
            Me.columnKazeiUriage1RateKbn = MyBase.Columns("KazeiUriage1RateKbn")
            Me.columnKazeiUriage2Kingaku = MyBase.Columns("KazeiUriage2Kingaku")
            Me.columnKazeiUriage2KingakuKbn = MyBase.Columns("KazeiUriage2KingakuKbn")
            Me.columnKazeiUriage2Rate = MyBase.Columns("KazeiUriage2Rate")
            Me.columnKazeiUriage2RateKbn = MyBase.Columns("KazeiUriage2RateKbn")
            Me.columnKazeiUriage3Kingaku = MyBase.Columns("KazeiUriage3Kingaku")
            Me.columnKazeiUriage3KingakuKbn = MyBase.Columns("KazeiUriage3KingakuKbn")
            Me.columnKazeiUriage3Rate = MyBase.Columns("KazeiUriage3Rate")
            Me.columnKazeiUriage3RateKbn = MyBase.Columns("KazeiUriage3RateKbn")
            Me.columnKazeiUriage4Kingaku = MyBase.Columns("KazeiUriage4Kingaku")
            Me.columnKazeiUriage4KingakuKbn = MyBase.Columns("KazeiUriage4KingakuKbn")
            Me.columnKazeiUriage4Rate = MyBase.Columns("KazeiUriage4Rate")
            Me.columnKazeiUriage4RateKbn = MyBase.Columns("KazeiUriage4RateKbn")
            Me.columnKazeiUriage5Kingaku = MyBase.Columns("KazeiUriage5Kingaku")
            Me.columnKazeiUriage5KingakuKbn = MyBase.Columns("KazeiUriage5KingakuKbn")
            Me.columnKazeiUriage5Rate = MyBase.Columns("KazeiUriage5Rate")
            Me.columnKazeiUriage5RateKbn = MyBase.Columns("KazeiUriage5RateKbn")
            Me.columnKazeiUriage6Kingaku = MyBase.Columns("KazeiUriage6Kingaku")
            Me.columnKazeiUriage6KingakuKbn = MyBase.Columns("KazeiUriage6KingakuKbn")
            Me.columnKazeiUriage6Rate = MyBase.Columns("KazeiUriage6Rate")
            Me.columnKazeiUriage6RateKbn = MyBase.Columns("KazeiUriage6RateKbn")
            Me.columnTokureitekiyoYuko = MyBase.Columns("TokureitekiyoYuko")
            Me.columnTokureitekiyoMuko = MyBase.Columns("TokureitekiyoMuko")
            Me.columnKazeiHyojun3PKingaku = MyBase.Columns("KazeiHyojun3PKingaku")
            Me.columnKazeiHyojun3PKingakuKbn = MyBase.Columns("KazeiHyojun3PKingakuKbn")
            Me.columnKazeiHyojun4PKingaku = MyBase.Columns("KazeiHyojun4PKingaku")
            Me.columnKazeiHyojun4PKingakuKbn = MyBase.Columns("KazeiHyojun4PKingakuKbn")
            Me.columnKazeiHyojun6_3PKingaku = MyBase.Columns("KazeiHyojun6_3PKingaku")
            Me.columnKazeiHyojun6_3PKingakuKbn = MyBase.Columns("KazeiHyojun6_3PKingakuKbn")
            Me.columnShohizei3PKingaku = MyBase.Columns("Shohizei3PKingaku")
            Me.columnShohizei3PKingakuKbn = MyBase.Columns("Shohizei3PKingakuKbn")
            Me.columnShohizei4PKingaku = MyBase.Columns("Shohizei4PKingaku")
            Me.columnShohizei4PKingakuKbn = MyBase.Columns("Shohizei4PKingakuKbn")
            Me.columnShohizei6_3PKingaku = MyBase.Columns("Shohizei6_3PKingaku")
            Me.columnShohizei6_3PKingakuKbn = MyBase.Columns("Shohizei6_3PKingakuKbn")
            Me.columnChihoShohizei4PKingaku = MyBase.Columns("ChihoShohizei4PKingaku")
            Me.columnChihoShohizei4PKingakuKbn = MyBase.Columns("ChihoShohizei4PKingakuKbn")
            Me.columnChihoShohizei6_3PKingaku = MyBase.Columns("ChihoShohizei6_3PKingaku")
            Me.columnChihoShohizei6_3PKingakuKbn = MyBase.Columns("ChihoShohizei6_3PKingakuKbn")
            Me.columnBankName = MyBase.Columns("BankName")
            Me.columnBankKbn = MyBase.Columns("BankKbn")
            Me.columnShitenName = MyBase.Columns("ShitenName")
            Me.columnShitenNameKbn = MyBase.Columns("ShitenNameKbn")
            Me.columnShitenKbn = MyBase.Columns("ShitenKbn")
            Me.columnYokinName = MyBase.Columns("YokinName")
            Me.columnKozaBango = MyBase.Columns("KozaBango")
            Me.columnKozaBangoKbn = MyBase.Columns("KozaBangoKbn")
            Me.columnYubinkyokuName = MyBase.Columns("YubinkyokuName")
            Me.columnYokinNo1 = MyBase.Columns("YokinNo1")
            Me.columnYokinNo2 = MyBase.Columns("YokinNo2")
            Me.columnRangaiUpper1 = MyBase.Columns("RangaiUpper1")
            Me.columnRangaiUpper2 = MyBase.Columns("RangaiUpper2")
            Me.columnRangaiLower1 = MyBase.Columns("RangaiLower1")
            Me.columnRangaiLower2 = MyBase.Columns("RangaiLower2")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
