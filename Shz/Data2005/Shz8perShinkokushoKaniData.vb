' Wraps a DataTable in a strongly typed form whose rows are keyed by the pair JimushoID and
' NaibuID and carry many String, Boolean, Date, Decimal and Byte-array columns. InitVars looks
' each column up by name and caches it in a field, and the Friend column properties hand out those
' cached fields, so InitVars must run after the columns exist in the base Columns collection. A
' new row comes in one of two ways: the caller builds it with NewRow and passes it in, or the long
' add overload fills a row by position through ItemArray and then attaches it. Lookups go through
' the table's primary key, and Clone and CreateInstance keep copies of the table typed and bound
' to their own columns.
Option Strict Off
Option Explicit On

Partial Public Class Shz8perShinkokushoKaniData
	Inherits Global.System.Data.DataSet
	
	Partial Public Class T_Shz8perShinkokushoKaniDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		''' <summary>
		''' Each column property returns a field that InitVars fills. Before InitVars runs, or if
		''' the schema has no column by that name, it returns Nothing, because a name lookup in
		''' DataColumnCollection yields Nothing on a miss rather than throwing.
		''' </summary>
		Friend ReadOnly Property YokinNo2Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnYokinNo2
			End Get
		End Property
		
		''' <summary>
		''' This property returns the same DataColumn object held in Columns, so callers can index a
		''' row with it directly instead of repeating the column name string.
		''' </summary>
		Friend ReadOnly Property RangaiUpper1Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnRangaiUpper1
			End Get
		End Property
		
		Friend ReadOnly Property RangaiUpper2Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnRangaiUpper2
			End Get
		End Property
		
		Friend ReadOnly Property RangaiLower1Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnRangaiLower1
			End Get
		End Property
		
		Friend ReadOnly Property RangaiLower2Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnRangaiLower2
			End Get
		End Property
		
		''' <summary>
		''' RowVersion is the only column that the add overload fills from a Byte array rather than
		''' from a scalar value.
		''' </summary>
		Friend ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnRowVersion
			End Get
		End Property
		
		''' <summary>
		''' LastUpdateUserID and LastUpdateTime sit at the very end of the value array in the add
		''' overload, so their column positions must stay last for that positional fill to line up.
		''' </summary>
		Friend ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnLastUpdateUserID
			End Get
		End Property
		
		Friend ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnLastUpdateTime
			End Get
		End Property
		
		''' <summary>
		''' The cast assumes every row in Rows is the typed row class. An index outside 0 to
		''' Rows.Count - 1 makes the underlying DataRowCollection throw before the cast is reached.
		''' </summary>
		Default Public ReadOnly Property Item(ByVal index As Integer) As T_Shz8perShinkokushoKaniRow
			Get
				Return CType(Me.Rows(index),T_Shz8perShinkokushoKaniRow)
			End Get
		End Property
		
		''' <summary>
		''' All four row events use one handler delegate type, so a single handler method can
		''' subscribe to any of them.
		''' </summary>
		Public Event T_Shz8perShinkokushoKaniRowChanged As T_Shz8perShinkokushoKaniRowChangeEventHandler
		
		Public Event T_Shz8perShinkokushoKaniRowChanging As T_Shz8perShinkokushoKaniRowChangeEventHandler
		
		Public Event T_Shz8perShinkokushoKaniRowDeleted As T_Shz8perShinkokushoKaniRowChangeEventHandler
		
		Public Event T_Shz8perShinkokushoKaniRowDeleting As T_Shz8perShinkokushoKaniRowChangeEventHandler
		
		''' <summary>
		''' The row should come from this table's NewRow and not yet be attached. Rows.Add throws if
		''' the row already belongs to a table, or if its JimushoID and NaibuID pair duplicates a
		''' key that is already present.
		''' </summary>
		Public Overloads Sub AddT_Shz8perShinkokushoKaniRow(ByVal row As T_Shz8perShinkokushoKaniRow)
			Me.Rows.Add(row)
		End Sub
		
		''' <summary>
		''' Each parameter maps by position to one column, in the order used in the value array
		''' below. Every Decimal, Date and Boolean parameter is a value type, so this overload
		''' cannot leave those columns as DBNull; to keep them null, build the row with NewRow and
		''' use the single-row overload instead.
		''' </summary>
		Public Overloads Function AddT_Shz8perShinkokushoKaniRow( _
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
					ByVal KazeiUriagekei As Decimal,  _
					ByVal KazeiUriagekeiKbn As Boolean,  _
					ByVal TokureitekiyoYuko As Boolean,  _
					ByVal TokureitekiyoMuko As Boolean,  _
					ByVal KazeiHyojun3PKingaku As Decimal,  _
					ByVal KazeiHyojun3PKingakuKbn As Boolean,  _
					ByVal KazeiHyojun4PKingaku As Decimal,  _
					ByVal KazeiHyojun4PKingakuKbn As Boolean,  _
					ByVal KazeiHyojun6_3PKingaku As Decimal,  _
					ByVal KazeiHyojun6_3PKingakuKbn As Boolean,  _
					ByVal Shohizei3PKingaku As Decimal,  _
					ByVal Shohizei3PKingakuKbn As Boolean,  _
					ByVal Shohizei4PKingaku As Decimal,  _
					ByVal Shohizei4PKingakuKbn As Boolean,  _
					ByVal Shohizei6_3PKingaku As Decimal,  _
					ByVal Shohizei6_3PKingakuKbn As Boolean,  _
					ByVal ChihoShohizei4PKingaku As Decimal,  _
					ByVal ChihoShohizei4PKingakuKbn As Boolean,  _
					ByVal ChihoShohizei6_3PKingaku As Decimal,  _
					ByVal ChihoShohizei6_3PKingakuKbn As Boolean,  _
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
					ByVal LastUpdateTime As Date) As T_Shz8perShinkokushoKaniRow
			' NewRow gives a detached row with the columns' default values and this table's
			' schema. The row is not in Rows until the Add call below.
			Dim rowT_Shz8perShinkokushoKaniRow As T_Shz8perShinkokushoKaniRow = CType(Me.NewRow,T_Shz8perShinkokushoKaniRow)
			' ItemArray assigns element i to column i, so this array must follow the column
			' ordinal order exactly. For example, JimushoID at element 0 lands in column 0 and
			' NaibuID at element 1 lands in column 1. If a column is inserted into the schema
			' without the same insertion here, every value after that point shifts into the wrong
			' column, or fails to convert to that column's type.
			Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ShinkokushoSofuKbn, Shokan, Yohi, ZeimuShochoName, ZeimuShochoNameKbn, NozeichiAddressInyoMotoKbn, NozeichiAddress1, NozeichiAddress2, NozeichiAddressKbn, NozeichiTel, NozeichiTelKbn, YagoFurigana, YagoFuriganaKbn, Yago, YagoKbn, DaihyoshaFurigana, DaihyoshaFuriganaKbn, DaihyoshaName, DaihyoshaNameKbn, KeiriTantoshaName, KeiriTantoshaNameKbn, FromKazeiKikan, ToKazeiKikan, ShinkokushoKbn, FromChukanShinkokuKikan, ToChukanShinkokuKikan, KaniKingaku1, KaniKingaku1Kbn, KaniKingaku2, KaniKingaku2Kbn, KaniKingaku3, KaniKingaku3Kbn, KaniKingaku4, KaniKingaku4Kbn, KaniKingaku5, KaniKingaku5Kbn, KaniKingaku6, KaniKingaku6Kbn, KaniKingaku7, KaniKingaku8, KaniKingaku9, KaniKingaku10, KaniKingaku11, KaniKingaku12, KaniKingaku13, KaniKingaku14, KaniKingaku15, KaniKingaku15Kbn, KaniKingaku16, KaniKingaku17, KaniKingaku17Kbn, KaniKingaku18, KaniKingaku18Kbn, KaniKingaku19, KaniKingaku20, KaniKingaku21, KaniKingaku22, KaniKingaku23, KaniKingaku24, KaniKingaku25, KaniKingaku26, KappuKijunYuko, KappuKijunMuko, NobebaraiKijunYuko, NobebaraiKijunMuko, KojiShinkoKijunYuko, KojiShinkoKijunMuko, GenkinShugiYuko, GenkinShugiMuko, TokureiYuko, TokureiMuko, KazeiUriage1Kingaku, KazeiUriage1KingakuKbn, KazeiUriage1Rate, KazeiUriage1RateKbn, KazeiUriage2Kingaku, KazeiUriage2KingakuKbn, KazeiUriage2Rate, KazeiUriage2RateKbn, KazeiUriage3Kingaku, KazeiUriage3KingakuKbn, KazeiUriage3Rate, KazeiUriage3RateKbn, KazeiUriage4Kingaku, KazeiUriage4KingakuKbn, KazeiUriage4Rate, KazeiUriage4RateKbn, KazeiUriage5Kingaku, KazeiUriage5KingakuKbn, KazeiUriage5Rate, KazeiUriage5RateKbn, KazeiUriagekei, KazeiUriagekeiKbn, TokureitekiyoYuko, TokureitekiyoMuko, KazeiHyojun3PKingaku, KazeiHyojun3PKingakuKbn, KazeiHyojun4PKingaku, KazeiHyojun4PKingakuKbn, KazeiHyojun6_3PKingaku, KazeiHyojun6_3PKingakuKbn, Shohizei3PKingaku, Shohizei3PKingakuKbn, Shohizei4PKingaku, Shohizei4PKingakuKbn, Shohizei6_3PKingaku, Shohizei6_3PKingakuKbn, ChihoShohizei4PKingaku, ChihoShohizei4PKingakuKbn, ChihoShohizei6_3PKingaku, ChihoShohizei6_3PKingakuKbn, BankName, BankKbn, ShitenName, ShitenNameKbn, ShitenKbn, YokinName, KozaBango, KozaBangoKbn, YubinkyokuName, YokinNo1, YokinNo2, RangaiUpper1, RangaiUpper2, RangaiLower1, RangaiLower2, RowVersion, LastUpdateUserID, LastUpdateTime}
			' Setting ItemArray on the detached row converts each value to its column's type. A
			' conversion failure or an array longer than the column count throws here, before
			' anything is added to the table.
			rowT_Shz8perShinkokushoKaniRow.ItemArray = columnValuesArray
			' Attaching the row is the step that enforces the key. If this throws on a duplicate
			' JimushoID and NaibuID, the row stays detached and the table is unchanged.
			Me.Rows.Add(rowT_Shz8perShinkokushoKaniRow)
			' The attached row is returned so the caller can read it or set more values without
			' having to look it up again.
			Return rowT_Shz8perShinkokushoKaniRow
		End Function
		
		''' <summary>
		''' Rows.Find matches the key array by position against the table's PrimaryKey columns, so
		''' JimushoID must come first and NaibuID second. For example, FindByJimushoIDNaibuID("A",
		''' 3) searches for {"A", 3}. It returns Nothing when no row matches, and throws
		''' MissingPrimaryKeyException if the table has no primary key.
		''' </summary>
		Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_Shz8perShinkokushoKaniRow
			Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_Shz8perShinkokushoKaniRow)
		End Function
		
		''' <summary>
		''' Enumerating hands back the DataRowCollection enumerator, so a For Each loop yields items
		''' typed as Object that need a cast to the row class. Adding or removing rows during the
		''' loop invalidates the enumerator.
		''' </summary>
		Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		''' <summary>
		''' The base Clone copies the schema but not the rows, and it gets its new instance from
		''' CreateInstance, which is why the CType to this table type succeeds.
		''' </summary>
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As T_Shz8perShinkokushoKaniDataTable = CType(MyBase.Clone,T_Shz8perShinkokushoKaniDataTable)
			' InitVars re-reads every column by name from the clone's own Columns collection, so
			' the clone's column properties return the clone's columns and not unset fields.
			cln.InitVars
			Return cln
		End Function
		
		''' <summary>
		''' The base copy and clone machinery calls this to get an empty table of the right type. If
		''' this returned a plain DataTable, the CType in Clone would fail.
		''' </summary>
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New T_Shz8perShinkokushoKaniDataTable
		End Function
		
		''' <summary>
		''' Binds each cached column field to the column of the same name in the base Columns
		''' collection. A name that does not match the schema leaves its field as Nothing without
		''' any error, and that only shows up later when the matching property is used.
		''' </summary>
		Friend Sub InitVars()
			' JimushoID and NaibuID are the two key columns that FindByJimushoIDNaibuID searches
			' on.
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
			Me.columnKazeiUriagekei = MyBase.Columns("KazeiUriagekei")
			Me.columnKazeiUriagekeiKbn = MyBase.Columns("KazeiUriagekeiKbn")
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
			' Because each assignment here is a lookup by name, the order of these lines does not
			' matter, unlike the positional value array in the add overload.
			Me.columnRowVersion = MyBase.Columns("RowVersion")
			Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
			' This is the last column bound. Any column added to the schema needs its own line
			' here and a matching field, or its property will return Nothing.
			Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
		End Sub
		
	End Class
	
End Class
