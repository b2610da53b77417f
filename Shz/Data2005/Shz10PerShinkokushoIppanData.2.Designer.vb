Partial Public Class Shz10PerShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerShinkokushoIppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerShinkokushoIppanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            Me.columnIppanKingaku26Kbn = New Global.System.Data.DataColumn("IppanKingaku26Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIppanKingaku26Kbn)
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
            Me.columnZeirishiho30Jo = New Global.System.Data.DataColumn("Zeirishiho30Jo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeirishiho30Jo)
            Me.columnZeirishiho30JoKbn = New Global.System.Data.DataColumn("Zeirishiho30JoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeirishiho30JoKbn)
            Me.columnZeirishiho33Jo2 = New Global.System.Data.DataColumn("Zeirishiho33Jo2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeirishiho33Jo2)
            Me.columnZeirishiho33Jo2Kbn = New Global.System.Data.DataColumn("Zeirishiho33Jo2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeirishiho33Jo2Kbn)
            Me.columnRangaiUpper1 = New Global.System.Data.DataColumn("RangaiUpper1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangaiUpper1)
            Me.columnRangaiUpper2 = New Global.System.Data.DataColumn("RangaiUpper2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangaiUpper2)
            Me.columnRangaiLower1 = New Global.System.Data.DataColumn("RangaiLower1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangaiLower1)
            Me.columnRangaiLower2 = New Global.System.Data.DataColumn("RangaiLower2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangaiLower2)
            Me.columnCoronaKbn = New Global.System.Data.DataColumn("CoronaKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoronaKbn)
            Me.columnShinkokushoYoshiki2Kbn = New Global.System.Data.DataColumn("ShinkokushoYoshiki2Kbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShinkokushoYoshiki2Kbn)
            Me.columnFurikaeKeizokuKbn = New Global.System.Data.DataColumn("FurikaeKeizokuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFurikaeKeizokuKbn)
            Me.columnKozaDoiKbn = New Global.System.Data.DataColumn("KozaDoiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaDoiKbn)
            Me.columnTsuchiKiboKbn = New Global.System.Data.DataColumn("TsuchiKiboKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuchiKiboKbn)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_Shz10PerShinkokushoIppanRow() As T_Shz10PerShinkokushoIppanRow
            Return CType(Me.NewRow,T_Shz10PerShinkokushoIppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz10PerShinkokushoIppanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz10PerShinkokushoIppanRow)
        End Function
        
        '''<summary>
        '''Row created event handler
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz10PerShinkokushoIppanRowChanged As T_Shz10PerShinkokushoIppanRowChangeEventHandler
        
        '''<summary>
        '''Row changing event handler
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz10PerShinkokushoIppanRowChanging As T_Shz10PerShinkokushoIppanRowChangeEventHandler
        
        '''<summary>
        '''Row deleted event handler
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz10PerShinkokushoIppanRowDeleted As T_Shz10PerShinkokushoIppanRowChangeEventHandler
        
        '''<summary>
        '''Row deleting event handler
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz10PerShinkokushoIppanRowDeleting As T_Shz10PerShinkokushoIppanRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_Shz10PerShinkokushoIppanRowChanged(Me, New T_Shz10PerShinkokushoIppanRowChangeEvent(CType(e.Row,T_Shz10PerShinkokushoIppanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_Shz10PerShinkokushoIppanRowChanging(Me, New T_Shz10PerShinkokushoIppanRowChangeEvent(CType(e.Row,T_Shz10PerShinkokushoIppanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_Shz10PerShinkokushoIppanRowDeleted(Me, New T_Shz10PerShinkokushoIppanRowChangeEvent(CType(e.Row,T_Shz10PerShinkokushoIppanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_Shz10PerShinkokushoIppanRowDeleting(Me, New T_Shz10PerShinkokushoIppanRowChangeEvent(CType(e.Row,T_Shz10PerShinkokushoIppanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Shz10PerShinkokushoIppanRow(ByVal row As T_Shz10PerShinkokushoIppanRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Shz10PerShinkokushoIppanData = New Shz10PerShinkokushoIppanData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "T_Shz10PerShinkokushoIppanDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Shz10PerShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz10PerShinkokushoIppan As T_Shz10PerShinkokushoIppanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz10PerShinkokushoIppan = CType(Me.Table,T_Shz10PerShinkokushoIppanDataTable)
        End Sub
        
    End Class
    
End Class
