Option Strict Off
Option Explicit On

Partial Public Class ShzShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzShinkokushoKaniDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
        Private columnKaniKingaku18 As Global.System.Data.DataColumn
        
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
        
        Private columnKazeiUriage1Rate As Global.System.Data.DataColumn
        
        Private columnKazeiUriage1RateKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage2Kingaku As Global.System.Data.DataColumn
        
        Private columnKazeiUriage2Rate As Global.System.Data.DataColumn
        
        Private columnKazeiUriage2RateKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage3Kingaku As Global.System.Data.DataColumn
        
        Private columnKazeiUriage3Rate As Global.System.Data.DataColumn
        
        Private columnKazeiUriage3RateKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage4Kingaku As Global.System.Data.DataColumn
        
        Private columnKazeiUriage4Rate As Global.System.Data.DataColumn
        
        Private columnKazeiUriage4RateKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage5Kingaku As Global.System.Data.DataColumn
        
        Private columnKazeiUriage5Rate As Global.System.Data.DataColumn
        
        Private columnKazeiUriage5RateKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriagekei As Global.System.Data.DataColumn
        
        Private columnKazeiUriagekeiKbn As Global.System.Data.DataColumn
        
        Private columnTokureitekiyoYuko As Global.System.Data.DataColumn
        
        Private columnTokureitekiyoMuko As Global.System.Data.DataColumn
        
        Private columnKazeiHyojun4PKingaku As Global.System.Data.DataColumn
        
        Private columnKazeiHyojun3PKingaku As Global.System.Data.DataColumn
        
        Private columnKazeiHyojunBlankName As Global.System.Data.DataColumn
        
        Private columnKazeiHyojunBlankKingaku As Global.System.Data.DataColumn
        
        Private columnShohizei4PKingaku As Global.System.Data.DataColumn
        
        Private columnShohizei3PKingaku As Global.System.Data.DataColumn
        
        Private columnShohizeiBlankName As Global.System.Data.DataColumn
        
        Private columnShohizeiBlankKingaku As Global.System.Data.DataColumn
        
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
        
        Public Function AddT_ShzShinkokushoKaniRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal ShinkokushoSofuKbn As Boolean,  _
                    ByVal Shokan As String,  _
                    ByVal Yohi As String,  _
                    ByVal ZeimuShochoName As String,  _
                    ByVal ZeimuShochoNameKbn As Boolean,  _
                    ByVal NozeichiAddressInyoMotoKbn As String,  _
                    ByVal NozeichiAddress1 As String,  _
                    ByVal NozeichiAddress2 As String,  _
                    ByVal NozeichiAddressKbn As Boolean,  _
                    ByVal NozeichiTel As String,  _
                    ByVal NozeichiTelKbn As Boolean,  _
                    ByVal YagoFurigana As String,  _
                    ByVal YagoFuriganaKbn As Boolean,  _
                    ByVal Yago As String,  _
                    ByVal YagoKbn As Boolean,  _
                    ByVal DaihyoshaFurigana As String,  _
                    ByVal DaihyoshaFuriganaKbn As Boolean,  _
                    ByVal DaihyoshaName As String,  _
                    ByVal DaihyoshaNameKbn As Boolean,  _
                    ByVal KeiriTantoshaName As String,  _
                    ByVal KeiriTantoshaNameKbn As Boolean,  _
                    ByVal FromKazeiKikan As Date,  _
                    ByVal ToKazeiKikan As Date,  _
                    ByVal ShinkokushoKbn As String,  _
                    ByVal FromChukanShinkokuKikan As Date,  _
                    ByVal ToChukanShinkokuKikan As Date,  _
                    ByVal KaniKingaku1 As Decimal,  _
                    ByVal KaniKingaku1Kbn As Boolean,  _
                    ByVal KaniKingaku2 As Decimal,  _
                    ByVal KaniKingaku2Kbn As Boolean,  _
                    ByVal KaniKingaku3 As Decimal,  _
                    ByVal KaniKingaku3Kbn As Boolean,  _
                    ByVal KaniKingaku4 As Decimal,  _
                    ByVal KaniKingaku4Kbn As Boolean,  _
                    ByVal KaniKingaku5 As Decimal,  _
                    ByVal KaniKingaku5Kbn As Boolean,  _
                    ByVal KaniKingaku6 As Decimal,  _
                    ByVal KaniKingaku7 As Decimal,  _
                    ByVal KaniKingaku8 As Decimal,  _
                    ByVal KaniKingaku9 As Decimal,  _
                    ByVal KaniKingaku10 As Decimal,  _
                    ByVal KaniKingaku11 As Decimal,  _
                    ByVal KaniKingaku12 As Decimal,  _
                    ByVal KaniKingaku13 As Decimal,  _
                    ByVal KaniKingaku14 As Decimal,  _
                    ByVal KaniKingaku15 As Decimal,  _
                    ByVal KaniKingaku15Kbn As Boolean,  _
                    ByVal KaniKingaku16 As Decimal,  _
                    ByVal KaniKingaku17 As Decimal,  _
                    ByVal KaniKingaku18 As Decimal,  _
                    ByVal KaniKingaku19 As Decimal,  _
                    ByVal KaniKingaku20 As Decimal,  _
                    ByVal KaniKingaku21 As Decimal,  _
                    ByVal KaniKingaku22 As Decimal,  _
                    ByVal KaniKingaku23 As Decimal,  _
                    ByVal KaniKingaku24 As Decimal,  _
                    ByVal KaniKingaku25 As Decimal,  _
                    ByVal KaniKingaku26 As Decimal,  _
                    ByVal KappuKijunYuko As Boolean,  _
                    ByVal KappuKijunMuko As Boolean,  _
                    ByVal NobebaraiKijunYuko As Boolean,  _
                    ByVal NobebaraiKijunMuko As Boolean,  _
                    ByVal KojiShinkoKijunYuko As Boolean,  _
                    ByVal KojiShinkoKijunMuko As Boolean,  _
                    ByVal GenkinShugiYuko As Boolean,  _
                    ByVal GenkinShugiMuko As Boolean,  _
                    ByVal TokureiYuko As Boolean,  _
                    ByVal TokureiMuko As Boolean,  _
                    ByVal KazeiUriage1Kingaku As Decimal,  _
                    ByVal KazeiUriage1Rate As Decimal,  _
                    ByVal KazeiUriage1RateKbn As Boolean,  _
                    ByVal KazeiUriage2Kingaku As Decimal,  _
                    ByVal KazeiUriage2Rate As Decimal,  _
                    ByVal KazeiUriage2RateKbn As Boolean,  _
                    ByVal KazeiUriage3Kingaku As Decimal,  _
                    ByVal KazeiUriage3Rate As Decimal,  _
                    ByVal KazeiUriage3RateKbn As Boolean,  _
                    ByVal KazeiUriage4Kingaku As Decimal,  _
                    ByVal KazeiUriage4Rate As Decimal,  _
                    ByVal KazeiUriage4RateKbn As Boolean,  _
                    ByVal KazeiUriage5Kingaku As Decimal,  _
                    ByVal KazeiUriage5Rate As Decimal,  _
                    ByVal KazeiUriage5RateKbn As Boolean,  _
                    ByVal KazeiUriagekei As Decimal,  _
                    ByVal KazeiUriagekeiKbn As Boolean,  _
                    ByVal TokureitekiyoYuko As Boolean,  _
                    ByVal TokureitekiyoMuko As Boolean,  _
                    ByVal KazeiHyojun4PKingaku As Decimal,  _
                    ByVal KazeiHyojun3PKingaku As Decimal,  _
                    ByVal KazeiHyojunBlankName As String,  _
                    ByVal KazeiHyojunBlankKingaku As Decimal,  _
                    ByVal Shohizei4PKingaku As Decimal,  _
                    ByVal Shohizei3PKingaku As Decimal,  _
                    ByVal ShohizeiBlankName As String,  _
                    ByVal ShohizeiBlankKingaku As Decimal,  _
                    ByVal BankName As String,  _
                    ByVal BankKbn As String,  _
                    ByVal ShitenName As String,  _
                    ByVal ShitenNameKbn As Boolean,  _
                    ByVal ShitenKbn As String,  _
                    ByVal YokinName As String,  _
                    ByVal KozaBango As String,  _
                    ByVal KozaBangoKbn As Boolean,  _
                    ByVal YubinkyokuName As String,  _
                    ByVal YokinNo1 As String,  _
                    ByVal YokinNo2 As String,  _
                    ByVal RangaiUpper1 As String,  _
                    ByVal RangaiUpper2 As String,  _
                    ByVal RangaiLower1 As String,  _
                    ByVal RangaiLower2 As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzShinkokushoKaniRow
            Dim rowT_ShzShinkokushoKaniRow As T_ShzShinkokushoKaniRow = CType(Me.NewRow,T_ShzShinkokushoKaniRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ShinkokushoSofuKbn, Shokan, Yohi, ZeimuShochoName, ZeimuShochoNameKbn, NozeichiAddressInyoMotoKbn, NozeichiAddress1, NozeichiAddress2, NozeichiAddressKbn, NozeichiTel, NozeichiTelKbn, YagoFurigana, YagoFuriganaKbn, Yago, YagoKbn, DaihyoshaFurigana, DaihyoshaFuriganaKbn, DaihyoshaName, DaihyoshaNameKbn, KeiriTantoshaName, KeiriTantoshaNameKbn, FromKazeiKikan, ToKazeiKikan, ShinkokushoKbn, FromChukanShinkokuKikan, ToChukanShinkokuKikan, KaniKingaku1, KaniKingaku1Kbn, KaniKingaku2, KaniKingaku2Kbn, KaniKingaku3, KaniKingaku3Kbn, KaniKingaku4, KaniKingaku4Kbn, KaniKingaku5, KaniKingaku5Kbn, KaniKingaku6, KaniKingaku7, KaniKingaku8, KaniKingaku9, KaniKingaku10, KaniKingaku11, KaniKingaku12, KaniKingaku13, KaniKingaku14, KaniKingaku15, KaniKingaku15Kbn, KaniKingaku16, KaniKingaku17, KaniKingaku18, KaniKingaku19, KaniKingaku20, KaniKingaku21, KaniKingaku22, KaniKingaku23, KaniKingaku24, KaniKingaku25, KaniKingaku26, KappuKijunYuko, KappuKijunMuko, NobebaraiKijunYuko, NobebaraiKijunMuko, KojiShinkoKijunYuko, KojiShinkoKijunMuko, GenkinShugiYuko, GenkinShugiMuko, TokureiYuko, TokureiMuko, KazeiUriage1Kingaku, KazeiUriage1Rate, KazeiUriage1RateKbn, KazeiUriage2Kingaku, KazeiUriage2Rate, KazeiUriage2RateKbn, KazeiUriage3Kingaku, KazeiUriage3Rate, KazeiUriage3RateKbn, KazeiUriage4Kingaku, KazeiUriage4Rate, KazeiUriage4RateKbn, KazeiUriage5Kingaku, KazeiUriage5Rate, KazeiUriage5RateKbn, KazeiUriagekei, KazeiUriagekeiKbn, TokureitekiyoYuko, TokureitekiyoMuko, KazeiHyojun4PKingaku, KazeiHyojun3PKingaku, KazeiHyojunBlankName, KazeiHyojunBlankKingaku, Shohizei4PKingaku, Shohizei3PKingaku, ShohizeiBlankName, ShohizeiBlankKingaku, BankName, BankKbn, ShitenName, ShitenNameKbn, ShitenKbn, YokinName, KozaBango, KozaBangoKbn, YubinkyokuName, YokinNo1, YokinNo2, RangaiUpper1, RangaiUpper2, RangaiLower1, RangaiLower2, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzShinkokushoKaniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzShinkokushoKaniRow)
            Return rowT_ShzShinkokushoKaniRow
        End Function
        
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzShinkokushoKaniRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzShinkokushoKaniRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzShinkokushoKaniDataTable = CType(MyBase.Clone,T_ShzShinkokushoKaniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzShinkokushoKaniDataTable()
        End Function
        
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
            Me.columnKaniKingaku18 = MyBase.Columns("KaniKingaku18")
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
            Me.columnKazeiUriage1Rate = MyBase.Columns("KazeiUriage1Rate")
            Me.columnKazeiUriage1RateKbn = MyBase.Columns("KazeiUriage1RateKbn")
            Me.columnKazeiUriage2Kingaku = MyBase.Columns("KazeiUriage2Kingaku")
            Me.columnKazeiUriage2Rate = MyBase.Columns("KazeiUriage2Rate")
            Me.columnKazeiUriage2RateKbn = MyBase.Columns("KazeiUriage2RateKbn")
            Me.columnKazeiUriage3Kingaku = MyBase.Columns("KazeiUriage3Kingaku")
            Me.columnKazeiUriage3Rate = MyBase.Columns("KazeiUriage3Rate")
            Me.columnKazeiUriage3RateKbn = MyBase.Columns("KazeiUriage3RateKbn")
            Me.columnKazeiUriage4Kingaku = MyBase.Columns("KazeiUriage4Kingaku")
            Me.columnKazeiUriage4Rate = MyBase.Columns("KazeiUriage4Rate")
            Me.columnKazeiUriage4RateKbn = MyBase.Columns("KazeiUriage4RateKbn")
            Me.columnKazeiUriage5Kingaku = MyBase.Columns("KazeiUriage5Kingaku")
            Me.columnKazeiUriage5Rate = MyBase.Columns("KazeiUriage5Rate")
            Me.columnKazeiUriage5RateKbn = MyBase.Columns("KazeiUriage5RateKbn")
            Me.columnKazeiUriagekei = MyBase.Columns("KazeiUriagekei")
            Me.columnKazeiUriagekeiKbn = MyBase.Columns("KazeiUriagekeiKbn")
            Me.columnTokureitekiyoYuko = MyBase.Columns("TokureitekiyoYuko")
            Me.columnTokureitekiyoMuko = MyBase.Columns("TokureitekiyoMuko")
            Me.columnKazeiHyojun4PKingaku = MyBase.Columns("KazeiHyojun4PKingaku")
            Me.columnKazeiHyojun3PKingaku = MyBase.Columns("KazeiHyojun3PKingaku")
            Me.columnKazeiHyojunBlankName = MyBase.Columns("KazeiHyojunBlankName")
            Me.columnKazeiHyojunBlankKingaku = MyBase.Columns("KazeiHyojunBlankKingaku")
            Me.columnShohizei4PKingaku = MyBase.Columns("Shohizei4PKingaku")
            Me.columnShohizei3PKingaku = MyBase.Columns("Shohizei3PKingaku")
            Me.columnShohizeiBlankName = MyBase.Columns("ShohizeiBlankName")
            Me.columnShohizeiBlankKingaku = MyBase.Columns("ShohizeiBlankKingaku")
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
