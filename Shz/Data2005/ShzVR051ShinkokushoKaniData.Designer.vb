Option Strict Off
Option Explicit On

Partial Public Class ShzVR051ShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051ShinkokushoKaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR051ShinkokushoKaniRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NozeichiYubinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiYubin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NozeichiYubinKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiYubinKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NozeichiAddressFurigana1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiAddressFurigana1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NozeichiAddressFurigana2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiAddressFurigana2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NozeichiAddressFuriganaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiAddressFuriganaKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzVR051ShinkokushoKaniRow
            Get
                Return CType(Me.Rows(index),T_ShzVR051ShinkokushoKaniRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR051ShinkokushoKaniRowChanging As T_ShzVR051ShinkokushoKaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR051ShinkokushoKaniRowChanged As T_ShzVR051ShinkokushoKaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR051ShinkokushoKaniRowDeleting As T_ShzVR051ShinkokushoKaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR051ShinkokushoKaniRowDeleted As T_ShzVR051ShinkokushoKaniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_ShzVR051ShinkokushoKaniRow(ByVal row As T_ShzVR051ShinkokushoKaniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ShzVR051ShinkokushoKaniRow( _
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
                    ByVal KaniKingaku6Kbn As Boolean,  _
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
                    ByVal KaniKingaku17Kbn As Boolean,  _
                    ByVal KaniKingaku18 As Decimal,  _
                    ByVal KaniKingaku18Kbn As Boolean,  _
                    ByVal KaniKingaku19 As Decimal,  _
                    ByVal KaniKingaku20 As Decimal,  _
                    ByVal KaniKingaku21 As Decimal,  _
                    ByVal KaniKingaku22 As Decimal,  _
                    ByVal KaniKingaku23 As Decimal,  _
                    ByVal KaniKingaku24 As Decimal,  _
                    ByVal KaniKingaku25 As Decimal,  _
                    ByVal KaniKingaku26 As Decimal,  _
                    ByVal KaniKingaku26Kbn As Boolean,  _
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
                    ByVal KazeiUriage1KingakuKbn As Boolean,  _
                    ByVal KazeiUriage1Rate As Decimal,  _
                    ByVal KazeiUriage1RateKbn As Boolean,  _
                    ByVal KazeiUriage2Kingaku As Decimal,  _
                    ByVal KazeiUriage2KingakuKbn As Boolean,  _
                    ByVal KazeiUriage2Rate As Decimal,  _
                    ByVal KazeiUriage2RateKbn As Boolean,  _
                    ByVal KazeiUriage3Kingaku As Decimal,  _
                    ByVal KazeiUriage3KingakuKbn As Boolean,  _
                    ByVal KazeiUriage3Rate As Decimal,  _
                    ByVal KazeiUriage3RateKbn As Boolean,  _
                    ByVal KazeiUriage4Kingaku As Decimal,  _
                    ByVal KazeiUriage4KingakuKbn As Boolean,  _
                    ByVal KazeiUriage4Rate As Decimal,  _
                    ByVal KazeiUriage4RateKbn As Boolean,  _
                    ByVal KazeiUriage5Kingaku As Decimal,  _
                    ByVal KazeiUriage5KingakuKbn As Boolean,  _
                    ByVal KazeiUriage5Rate As Decimal,  _
                    ByVal KazeiUriage5RateKbn As Boolean,  _
                    ByVal KazeiUriage6Kingaku As Decimal,  _
                    ByVal KazeiUriage6KingakuKbn As Boolean,  _
                    ByVal KazeiUriage6Rate As Decimal,  _
                    ByVal KazeiUriage6RateKbn As Boolean,  _
                    ByVal TokureitekiyoYuko As Boolean,  _
                    ByVal TokureitekiyoMuko As Boolean,  _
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
                    ByVal Zeirishiho30Jo As Boolean,  _
                    ByVal Zeirishiho30JoKbn As Boolean,  _
                    ByVal Zeirishiho33Jo2 As Boolean,  _
                    ByVal Zeirishiho33Jo2Kbn As Boolean,  _
                    ByVal RangaiUpper1 As String,  _
                    ByVal RangaiUpper2 As String,  _
                    ByVal RangaiLower1 As String,  _
                    ByVal RangaiLower2 As String,  _
                    ByVal FurikaeKeizokuKbn As Boolean,  _
                    ByVal KozaDoiKbn As Boolean,  _
                    ByVal TsuchiKiboKbn As Boolean,  _
                    ByVal NiwaritokureiKbn As Boolean,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date,  _
                    ByVal NozeichiYubin As String,  _
                    ByVal NozeichiYubinKbn As Boolean,  _
                    ByVal NozeichiAddressFurigana1 As String,  _
                    ByVal NozeichiAddressFurigana2 As String,  _
                    ByVal NozeichiAddressFuriganaKbn As Boolean) As T_ShzVR051ShinkokushoKaniRow
            Dim rowT_ShzVR051ShinkokushoKaniRow As T_ShzVR051ShinkokushoKaniRow = CType(Me.NewRow,T_ShzVR051ShinkokushoKaniRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ShinkokushoSofuKbn, Shokan, Yohi, ZeimuShochoName, ZeimuShochoNameKbn, NozeichiAddressInyoMotoKbn, NozeichiAddress1, NozeichiAddress2, NozeichiAddressKbn, NozeichiTel, NozeichiTelKbn, YagoFurigana, YagoFuriganaKbn, Yago, YagoKbn, DaihyoshaFurigana, DaihyoshaFuriganaKbn, DaihyoshaName, DaihyoshaNameKbn, FromKazeiKikan, ToKazeiKikan, ShinkokushoKbn, FromChukanShinkokuKikan, ToChukanShinkokuKikan, KaniKingaku1, KaniKingaku1Kbn, KaniKingaku2, KaniKingaku2Kbn, KaniKingaku3, KaniKingaku3Kbn, KaniKingaku4, KaniKingaku4Kbn, KaniKingaku5, KaniKingaku5Kbn, KaniKingaku6, KaniKingaku6Kbn, KaniKingaku7, KaniKingaku8, KaniKingaku9, KaniKingaku10, KaniKingaku11, KaniKingaku12, KaniKingaku13, KaniKingaku14, KaniKingaku15, KaniKingaku15Kbn, KaniKingaku16, KaniKingaku17, KaniKingaku17Kbn, KaniKingaku18, KaniKingaku18Kbn, KaniKingaku19, KaniKingaku20, KaniKingaku21, KaniKingaku22, KaniKingaku23, KaniKingaku24, KaniKingaku25, KaniKingaku26, KaniKingaku26Kbn, KappuKijunYuko, KappuKijunMuko, NobebaraiKijunYuko, NobebaraiKijunMuko, KojiShinkoKijunYuko, KojiShinkoKijunMuko, GenkinShugiYuko, GenkinShugiMuko, TokureiYuko, TokureiMuko, KazeiUriage1Kingaku, KazeiUriage1KingakuKbn, KazeiUriage1Rate, KazeiUriage1RateKbn, KazeiUriage2Kingaku, KazeiUriage2KingakuKbn, KazeiUriage2Rate, KazeiUriage2RateKbn, KazeiUriage3Kingaku, KazeiUriage3KingakuKbn, KazeiUriage3Rate, KazeiUriage3RateKbn, KazeiUriage4Kingaku, KazeiUriage4KingakuKbn, KazeiUriage4Rate, KazeiUriage4RateKbn, KazeiUriage5Kingaku, KazeiUriage5KingakuKbn, KazeiUriage5Rate, KazeiUriage5RateKbn, KazeiUriage6Kingaku, KazeiUriage6KingakuKbn, KazeiUriage6Rate, KazeiUriage6RateKbn, TokureitekiyoYuko, TokureitekiyoMuko, BankName, BankKbn, ShitenName, ShitenNameKbn, ShitenKbn, YokinName, KozaBango, KozaBangoKbn, YubinkyokuName, YokinNo1, YokinNo2, Zeirishiho30Jo, Zeirishiho30JoKbn, Zeirishiho33Jo2, Zeirishiho33Jo2Kbn, RangaiUpper1, RangaiUpper2, RangaiLower1, RangaiLower2, FurikaeKeizokuKbn, KozaDoiKbn, TsuchiKiboKbn, NiwaritokureiKbn, RowVersion, LastUpdateUserID, LastUpdateTime, NozeichiYubin, NozeichiYubinKbn, NozeichiAddressFurigana1, NozeichiAddressFurigana2, NozeichiAddressFuriganaKbn}
            rowT_ShzVR051ShinkokushoKaniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzVR051ShinkokushoKaniRow)
            Return rowT_ShzVR051ShinkokushoKaniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzVR051ShinkokushoKaniRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzVR051ShinkokushoKaniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzVR051ShinkokushoKaniDataTable = CType(MyBase.Clone,T_ShzVR051ShinkokushoKaniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzVR051ShinkokushoKaniDataTable()
        End Function
        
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
            Me.columnKaniKingaku26Kbn = MyBase.Columns("KaniKingaku26Kbn")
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
            Me.columnZeirishiho30Jo = MyBase.Columns("Zeirishiho30Jo")
            Me.columnZeirishiho30JoKbn = MyBase.Columns("Zeirishiho30JoKbn")
            Me.columnZeirishiho33Jo2 = MyBase.Columns("Zeirishiho33Jo2")
            Me.columnZeirishiho33Jo2Kbn = MyBase.Columns("Zeirishiho33Jo2Kbn")
            Me.columnRangaiUpper1 = MyBase.Columns("RangaiUpper1")
            Me.columnRangaiUpper2 = MyBase.Columns("RangaiUpper2")
            Me.columnRangaiLower1 = MyBase.Columns("RangaiLower1")
            Me.columnRangaiLower2 = MyBase.Columns("RangaiLower2")
            Me.columnFurikaeKeizokuKbn = MyBase.Columns("FurikaeKeizokuKbn")
            Me.columnKozaDoiKbn = MyBase.Columns("KozaDoiKbn")
            Me.columnTsuchiKiboKbn = MyBase.Columns("TsuchiKiboKbn")
            Me.columnNiwaritokureiKbn = MyBase.Columns("NiwaritokureiKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            Me.columnNozeichiYubin = MyBase.Columns("NozeichiYubin")
            Me.columnNozeichiYubinKbn = MyBase.Columns("NozeichiYubinKbn")
            Me.columnNozeichiAddressFurigana1 = MyBase.Columns("NozeichiAddressFurigana1")
            Me.columnNozeichiAddressFurigana2 = MyBase.Columns("NozeichiAddressFurigana2")
            Me.columnNozeichiAddressFuriganaKbn = MyBase.Columns("NozeichiAddressFuriganaKbn")
        End Sub
        
    End Class
    
End Class
