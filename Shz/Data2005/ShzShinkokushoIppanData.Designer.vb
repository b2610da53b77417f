Option Strict Off
Option Explicit On

Partial Public Class ShzShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_ShzShinkokushoIppanDataTable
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
        
        Private columnIppanKingaku1 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku1Kbn As Global.System.Data.DataColumn
        
        Private columnIppanKingaku2 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku2Kbn As Global.System.Data.DataColumn
        
        Private columnIppanKingaku3 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku3Kbn As Global.System.Data.DataColumn
        
        Private columnIppanKingaku4 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku4Kbn As Global.System.Data.DataColumn
        
        Private columnIppanKingaku5 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku6 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku7 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku8 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku9 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku10 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku11 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku12 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku13 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku14 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku15 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku15Kbn As Global.System.Data.DataColumn
        
        Private columnIppanKingaku16 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku16Kbn As Global.System.Data.DataColumn
        
        Private columnIppanKingaku17 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku18 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku19 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku20 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku21 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku22 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku23 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku24 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku25 As Global.System.Data.DataColumn
        
        Private columnIppanKingaku26 As Global.System.Data.DataColumn
        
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
        
        Private columnKoujoZeigakuCalc As Global.System.Data.DataColumn
        
        Private columnKazeiHyojun4PKingaku As Global.System.Data.DataColumn
        
        Private columnKazeiHyojun3PKingaku As Global.System.Data.DataColumn
        
        Private columnKazeiHyojunBlankName As Global.System.Data.DataColumn
        
        Private columnKazeiHyojunBlankKingaku As Global.System.Data.DataColumn
        
        Private columnShohizei4PKingaku As Global.System.Data.DataColumn
        
        Private columnShohizei3PKingaku As Global.System.Data.DataColumn
        
        Private columnShohizeiBlankName As Global.System.Data.DataColumn
        
        Private columnShohizeiBlankKingaku As Global.System.Data.DataColumn
        
        Private columnKijunkikanKazeiuriage As Global.System.Data.DataColumn
        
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
        
        Public Overloads Function AddT_ShzShinkokushoIppanRow( _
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
                    ByVal IppanKingaku1 As Decimal,  _
                    ByVal IppanKingaku1Kbn As Boolean,  _
                    ByVal IppanKingaku2 As Decimal,  _
                    ByVal IppanKingaku2Kbn As Boolean,  _
                    ByVal IppanKingaku3 As Decimal,  _
                    ByVal IppanKingaku3Kbn As Boolean,  _
                    ByVal IppanKingaku4 As Decimal,  _
                    ByVal IppanKingaku4Kbn As Boolean,  _
                    ByVal IppanKingaku5 As Decimal,  _
                    ByVal IppanKingaku6 As Decimal,  _
                    ByVal IppanKingaku7 As Decimal,  _
                    ByVal IppanKingaku8 As Decimal,  _
                    ByVal IppanKingaku9 As Decimal,  _
                    ByVal IppanKingaku10 As Decimal,  _
                    ByVal IppanKingaku11 As Decimal,  _
                    ByVal IppanKingaku12 As Decimal,  _
                    ByVal IppanKingaku13 As Decimal,  _
                    ByVal IppanKingaku14 As Decimal,  _
                    ByVal IppanKingaku15 As Decimal,  _
                    ByVal IppanKingaku15Kbn As Boolean,  _
                    ByVal IppanKingaku16 As Decimal,  _
                    ByVal IppanKingaku16Kbn As Boolean,  _
                    ByVal IppanKingaku17 As Decimal,  _
                    ByVal IppanKingaku18 As Decimal,  _
                    ByVal IppanKingaku19 As Decimal,  _
                    ByVal IppanKingaku20 As Decimal,  _
                    ByVal IppanKingaku21 As Decimal,  _
                    ByVal IppanKingaku22 As Decimal,  _
                    ByVal IppanKingaku23 As Decimal,  _
                    ByVal IppanKingaku24 As Decimal,  _
                    ByVal IppanKingaku25 As Decimal,  _
                    ByVal IppanKingaku26 As Decimal,  _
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
                    ByVal KoujoZeigakuCalc As String,  _
                    ByVal KazeiHyojun4PKingaku As Decimal,  _
                    ByVal KazeiHyojun3PKingaku As Decimal,  _
                    ByVal KazeiHyojunBlankName As String,  _
                    ByVal KazeiHyojunBlankKingaku As Decimal,  _
                    ByVal Shohizei4PKingaku As Decimal,  _
                    ByVal Shohizei3PKingaku As Decimal,  _
                    ByVal ShohizeiBlankName As String,  _
                    ByVal ShohizeiBlankKingaku As Decimal,  _
                    ByVal KijunkikanKazeiuriage As Decimal,  _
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
                    ByVal LastUpdateTime As Date) As T_ShzShinkokushoIppanRow
            Dim rowT_ShzShinkokushoIppanRow As T_ShzShinkokushoIppanRow = CType(Me.NewRow,T_ShzShinkokushoIppanRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ShinkokushoSofuKbn, Shokan, Yohi, ZeimuShochoName, ZeimuShochoNameKbn, NozeichiAddressInyoMotoKbn, NozeichiAddress1, NozeichiAddress2, NozeichiAddressKbn, NozeichiTel, NozeichiTelKbn, YagoFurigana, YagoFuriganaKbn, Yago, YagoKbn, DaihyoshaFurigana, DaihyoshaFuriganaKbn, DaihyoshaName, DaihyoshaNameKbn, KeiriTantoshaName, KeiriTantoshaNameKbn, FromKazeiKikan, ToKazeiKikan, ShinkokushoKbn, FromChukanShinkokuKikan, ToChukanShinkokuKikan, IppanKingaku1, IppanKingaku1Kbn, IppanKingaku2, IppanKingaku2Kbn, IppanKingaku3, IppanKingaku3Kbn, IppanKingaku4, IppanKingaku4Kbn, IppanKingaku5, IppanKingaku6, IppanKingaku7, IppanKingaku8, IppanKingaku9, IppanKingaku10, IppanKingaku11, IppanKingaku12, IppanKingaku13, IppanKingaku14, IppanKingaku15, IppanKingaku15Kbn, IppanKingaku16, IppanKingaku16Kbn, IppanKingaku17, IppanKingaku18, IppanKingaku19, IppanKingaku20, IppanKingaku21, IppanKingaku22, IppanKingaku23, IppanKingaku24, IppanKingaku25, IppanKingaku26, KappuKijunYuko, KappuKijunMuko, NobebaraiKijunYuko, NobebaraiKijunMuko, KojiShinkoKijunYuko, KojiShinkoKijunMuko, GenkinShugiYuko, GenkinShugiMuko, TokureiYuko, TokureiMuko, KoujoZeigakuCalc, KazeiHyojun4PKingaku, KazeiHyojun3PKingaku, KazeiHyojunBlankName, KazeiHyojunBlankKingaku, Shohizei4PKingaku, Shohizei3PKingaku, ShohizeiBlankName, ShohizeiBlankKingaku, KijunkikanKazeiuriage, BankName, BankKbn, ShitenName, ShitenNameKbn, ShitenKbn, YokinName, KozaBango, KozaBangoKbn, YubinkyokuName, YokinNo1, YokinNo2, RangaiUpper1, RangaiUpper2, RangaiLower1, RangaiLower2, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzShinkokushoIppanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzShinkokushoIppanRow)
            Return rowT_ShzShinkokushoIppanRow
        End Function
        
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzShinkokushoIppanRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzShinkokushoIppanRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzShinkokushoIppanDataTable = CType(MyBase.Clone,T_ShzShinkokushoIppanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzShinkokushoIppanDataTable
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
            Me.columnIppanKingaku1 = MyBase.Columns("IppanKingaku1")
            Me.columnIppanKingaku1Kbn = MyBase.Columns("IppanKingaku1Kbn")
            Me.columnIppanKingaku2 = MyBase.Columns("IppanKingaku2")
            Me.columnIppanKingaku2Kbn = MyBase.Columns("IppanKingaku2Kbn")
            Me.columnIppanKingaku3 = MyBase.Columns("IppanKingaku3")
            Me.columnIppanKingaku3Kbn = MyBase.Columns("IppanKingaku3Kbn")
            Me.columnIppanKingaku4 = MyBase.Columns("IppanKingaku4")
            Me.columnIppanKingaku4Kbn = MyBase.Columns("IppanKingaku4Kbn")
            Me.columnIppanKingaku5 = MyBase.Columns("IppanKingaku5")
            Me.columnIppanKingaku6 = MyBase.Columns("IppanKingaku6")
            Me.columnIppanKingaku7 = MyBase.Columns("IppanKingaku7")
            Me.columnIppanKingaku8 = MyBase.Columns("IppanKingaku8")
            Me.columnIppanKingaku9 = MyBase.Columns("IppanKingaku9")
            Me.columnIppanKingaku10 = MyBase.Columns("IppanKingaku10")
            Me.columnIppanKingaku11 = MyBase.Columns("IppanKingaku11")
            Me.columnIppanKingaku12 = MyBase.Columns("IppanKingaku12")
            Me.columnIppanKingaku13 = MyBase.Columns("IppanKingaku13")
            Me.columnIppanKingaku14 = MyBase.Columns("IppanKingaku14")
            Me.columnIppanKingaku15 = MyBase.Columns("IppanKingaku15")
            Me.columnIppanKingaku15Kbn = MyBase.Columns("IppanKingaku15Kbn")
            Me.columnIppanKingaku16 = MyBase.Columns("IppanKingaku16")
            Me.columnIppanKingaku16Kbn = MyBase.Columns("IppanKingaku16Kbn")
            Me.columnIppanKingaku17 = MyBase.Columns("IppanKingaku17")
            Me.columnIppanKingaku18 = MyBase.Columns("IppanKingaku18")
            Me.columnIppanKingaku19 = MyBase.Columns("IppanKingaku19")
            Me.columnIppanKingaku20 = MyBase.Columns("IppanKingaku20")
            Me.columnIppanKingaku21 = MyBase.Columns("IppanKingaku21")
            Me.columnIppanKingaku22 = MyBase.Columns("IppanKingaku22")
            Me.columnIppanKingaku23 = MyBase.Columns("IppanKingaku23")
            Me.columnIppanKingaku24 = MyBase.Columns("IppanKingaku24")
            Me.columnIppanKingaku25 = MyBase.Columns("IppanKingaku25")
            Me.columnIppanKingaku26 = MyBase.Columns("IppanKingaku26")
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
            Me.columnKoujoZeigakuCalc = MyBase.Columns("KoujoZeigakuCalc")
            Me.columnKazeiHyojun4PKingaku = MyBase.Columns("KazeiHyojun4PKingaku")
            Me.columnKazeiHyojun3PKingaku = MyBase.Columns("KazeiHyojun3PKingaku")
            Me.columnKazeiHyojunBlankName = MyBase.Columns("KazeiHyojunBlankName")
            Me.columnKazeiHyojunBlankKingaku = MyBase.Columns("KazeiHyojunBlankKingaku")
            Me.columnShohizei4PKingaku = MyBase.Columns("Shohizei4PKingaku")
            Me.columnShohizei3PKingaku = MyBase.Columns("Shohizei3PKingaku")
            Me.columnShohizeiBlankName = MyBase.Columns("ShohizeiBlankName")
            Me.columnShohizeiBlankKingaku = MyBase.Columns("ShohizeiBlankKingaku")
            Me.columnKijunkikanKazeiuriage = MyBase.Columns("KijunkikanKazeiuriage")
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
