Option Strict Off
Option Explicit On

'''<summary>
'''Shz10PerShinkokushoKaniData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz10PerShinkokushoKaniData
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, so code that needs this dataset's
    ''' identifier can read it without building an instance. If one of the two strings is changed,
    ''' the other has to change with it.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz10PerShinkokushoKaniData"
    
    ''' <summary>
    ''' Caches the single typed table that InitClass creates and adds to Tables. InitVars refreshes
    ''' it by looking the table up by name, and it becomes Nothing if that table has been removed
    ''' from the collection.
    ''' </summary>
    Private tableT_Shz10PerShinkokushoKani As T_Shz10PerShinkokushoKaniDataTable
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, so the dataset counts as initializing while
    ''' InitClass creates and adds the table. Only after that does it subscribe to table and
    ''' relation collection changes, so the table added inside InitClass does not run SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both collections. The handler ignores everything except removals, so
        ' adding tables or relations later never touches the cached table field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached reference rather than searching Tables by name on every call. After the
    ''' table is removed it returns Nothing, because SchemaChanged has re-run InitVars and the name
    ''' lookup then finds nothing.
    ''' </summary>
    Public ReadOnly Property T_Shz10PerShinkokushoKani() As T_Shz10PerShinkokushoKaniDataTable
        Get
            Return Me.tableT_Shz10PerShinkokushoKani
        End Get
    End Property
    
    ''' <summary>
    ''' The base DataSet calls this when it builds a derived instance itself instead of going
    ''' through the public constructor. It repeats the schema setup from New but does not attach the
    ''' schema-change handlers, so removals made on such an instance do not refresh the cached
    ''' field.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone creates an instance of the runtime type and copies the structure but no rows,
    ''' which is why the cast back to this type succeeds. The clone's cached table field must then
    ''' be re-read from its own Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Shz10PerShinkokushoKaniData = CType(MyBase.Clone,Shz10PerShinkokushoKaniData)
        ' Without this call the clone's field could keep a reference that is not the table in the
        ' clone's own collection. Reading it by name makes T_Shz10PerShinkokushoKani on the clone
        ' return the clone's table.
        cln.InitVars
        ' Copied explicitly so the clone writes or omits its schema during serialization in the
        ' same way as the source instance.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Convenience overload used by Clone and SchemaChanged. It always refreshes both the
    ''' dataset-level table reference and the table it finds.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Rebinds the cached field by looking up the table name set in the table's parameterless
    ''' constructor. If no table has that name, the lookup and the CType of Nothing leave the field
    ''' as Nothing instead of throwing.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_Shz10PerShinkokushoKani = CType(MyBase.Tables("T_Shz10PerShinkokushoKani"),T_Shz10PerShinkokushoKaniDataTable)
        ' Passing False refreshes only the dataset-level reference. Passing True also asks the
        ' found table to run its own InitVars, and the Nothing check skips that step when the
        ' lookup failed.
        If (initTable = true) Then
            If (Not (Me.tableT_Shz10PerShinkokushoKani) Is Nothing) Then
                Me.tableT_Shz10PerShinkokushoKani.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the whole schema in one place: the dataset name (matching TypeDataSetId), constraint
    ''' enforcement, schema-inclusive serialization, and the one typed table. The table is created
    ''' and added here, so each instance owns its own table object.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "Shz10PerShinkokushoKaniData"
        Me.Prefix = ""
        ' With constraints enforced, rows that break a unique or foreign-key constraint raise an
        ' exception as soon as the change is made, not when the data is saved.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized instances carry the full schema, so the receiving side
        ' can rebuild the table structure from the stream.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_Shz10PerShinkokushoKani = New T_Shz10PerShinkokushoKaniDataTable()
        MyBase.Tables.Add(Me.tableT_Shz10PerShinkokushoKani)
        ' Sets case-sensitive string comparison for the dataset. This affects sorting, Select
        ' filters and uniqueness checks on the table, unless the table has its own setting.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Reacts only to Remove actions on the table or relation collections. After a removal it
    ''' re-runs InitVars, so the typed property stops returning a table that has left the dataset.
    ''' Add and Refresh actions do nothing here.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Event signature for row-level notifications on the typed table. The argument carries the
    ''' typed row and the DataRowAction that caused the event, as stored by
    ''' T_Shz10PerShinkokushoKaniRowChangeEvent.
    ''' </summary>
    Public Delegate Sub T_Shz10PerShinkokushoKaniRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz10PerShinkokushoKaniRowChangeEvent)
    
    Partial Public Class T_Shz10PerShinkokushoKaniDataTable
        ''' <summary>
        ''' Each column field caches a DataColumn so the matching Column property and the row's
        ''' IsNull and Set helpers reach it directly instead of by name. Fields have no initializer,
        ''' so they stay Nothing until they are assigned.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' From here the columns follow a repeated layout: a value column is often followed by a
        ''' column of the same stem ending in Kbn, as with ZeimuShochoName and ZeimuShochoNameKbn,
        ''' or NozeichiTel and NozeichiTelKbn.
        ''' </summary>
        Private columnShinkokushoSofuKbn As Global.System.Data.DataColumn
        
        Private columnShokan As Global.System.Data.DataColumn
        
        Private columnYohi As Global.System.Data.DataColumn
        
        Private columnZeimuShochoName As Global.System.Data.DataColumn
        
        Private columnZeimuShochoNameKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This Kbn column stands without a matching value column of the same stem. It comes before
        ''' the two NozeichiAddress parts and their shared NozeichiAddressKbn.
        ''' </summary>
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
        
        ''' <summary>
        ''' FromKazeiKikan and ToKazeiKikan form a start-and-end pair. FromChukanShinkokuKikan and
        ''' ToChukanShinkokuKikan below follow the same From/To naming, and each of the four has an
        ''' IsNull check on the row class.
        ''' </summary>
        Private columnFromKazeiKikan As Global.System.Data.DataColumn
        
        Private columnToKazeiKikan As Global.System.Data.DataColumn
        
        Private columnShinkokushoKbn As Global.System.Data.DataColumn
        
        Private columnFromChukanShinkokuKikan As Global.System.Data.DataColumn
        
        Private columnToChukanShinkokuKikan As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KaniKingaku columns are numbered 1 to 26. Only ten of them have a Kbn companion: 1
        ''' through 6, 15, 17, 18 and 26. For example, KaniKingaku7 through KaniKingaku14 carry no
        ''' Kbn column.
        ''' </summary>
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
        
        Private columnKaniKingaku26Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Five Yuko/Muko pairs follow (KappuKijun, NobebaraiKijun, KojiShinkoKijun, GenkinShugi,
        ''' Tokurei), and each pair member has its own IsNull check on the row class.
        ''' </summary>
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
        
        ''' <summary>
        ''' KazeiUriage1 through KazeiUriage6 each use four columns in the same order: Kingaku,
        ''' KingakuKbn, Rate and RateKbn. That gives 6 × 4 = 24 columns, ending with
        ''' KazeiUriage6RateKbn.
        ''' </summary>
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
        
        ''' <summary>
        ''' Another Yuko/Muko pair with the stem Tokureitekiyo. It is separate from the
        ''' TokureiYuko/TokureiMuko pair above, and both members have IsNull checks on the row
        ''' class.
        ''' </summary>
        Private columnTokureitekiyoYuko As Global.System.Data.DataColumn
        
        Private columnTokureitekiyoMuko As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Bank, branch and account columns. Several of them have Kbn companions: BankKbn for
        ''' BankName, ShitenNameKbn plus a separate ShitenKbn for the branch, and KozaBangoKbn for
        ''' KozaBango.
        ''' </summary>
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
        
        ''' <summary>
        ''' Each Zeirishiho column has a Kbn companion. Zeirishiho30Jo and Zeirishiho33Jo2 have
        ''' IsNull checks on the row class, while their Kbn columns do not.
        ''' </summary>
        Private columnZeirishiho30Jo As Global.System.Data.DataColumn
        
        Private columnZeirishiho30JoKbn As Global.System.Data.DataColumn
        
        Private columnZeirishiho33Jo2 As Global.System.Data.DataColumn
        
        Private columnZeirishiho33Jo2Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Four Rangai columns, each an Upper or Lower variant numbered 1 and 2, with no Kbn
        ''' companions.
        ''' </summary>
        Private columnRangaiUpper1 As Global.System.Data.DataColumn
        
        Private columnRangaiUpper2 As Global.System.Data.DataColumn
        
        Private columnRangaiLower1 As Global.System.Data.DataColumn
        
        Private columnRangaiLower2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A run of standalone Kbn columns with no value column of the same stem, placed after the
        ''' Rangai columns and before the row bookkeeping columns.
        ''' </summary>
        Private columnCoronaKbn As Global.System.Data.DataColumn
        
        Private columnShinkokushoYoshiki2Kbn As Global.System.Data.DataColumn
        
        Private columnFurikaeKeizokuKbn As Global.System.Data.DataColumn
        
        Private columnKozaDoiKbn As Global.System.Data.DataColumn
        
        Private columnTsuchiKiboKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The last three fields hold RowVersion, LastUpdateUserID and LastUpdateTime, after all
        ''' the form-value columns.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass so the table already carries the name that the
        ''' dataset's InitVars looks up. If the two strings differ, the dataset's typed property
        ''' becomes Nothing after any table removal or clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz10PerShinkokushoKani"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table, not columns or rows. Because it
        ''' reads table.DataSet, the source table must already belong to a dataset; otherwise the
        ''' CaseSensitive comparison fails with a null reference.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source differs from its dataset. A table that
            ' just follows its dataset's setting therefore keeps following this table's own
            ' dataset, instead of being pinned to a value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, a table with en-US inside
            ' a dataset with ja-JP gets en-US copied, while a table whose locale equals the
            ' dataset's keeps inheriting.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule as CaseSensitive and Locale: it is set only when the
            ' source overrides its dataset's value.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison, so the new table always
            ' takes the source's values for these two.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Column properties return the cached field and never look up by name. Each returns
        ''' Nothing until its field has been assigned, and callers such as the row helpers depend on
        ''' that assignment having happened.
        ''' </summary>
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        Public ReadOnly Property ShinkokushoSofuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokushoSofuKbn
            End Get
        End Property
        
        Public ReadOnly Property ShokanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokan
            End Get
        End Property
        
        Public ReadOnly Property YohiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYohi
            End Get
        End Property
        
        Public ReadOnly Property ZeimuShochoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeimuShochoName
            End Get
        End Property
        
        Public ReadOnly Property ZeimuShochoNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeimuShochoNameKbn
            End Get
        End Property
        
        Public ReadOnly Property NozeichiAddressInyoMotoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiAddressInyoMotoKbn
            End Get
        End Property
        
        Public ReadOnly Property NozeichiAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiAddress1
            End Get
        End Property
        
        Public ReadOnly Property NozeichiAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiAddress2
            End Get
        End Property
        
        Public ReadOnly Property NozeichiAddressKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiAddressKbn
            End Get
        End Property
        
        Public ReadOnly Property NozeichiTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTel
            End Get
        End Property
        
        Public ReadOnly Property NozeichiTelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelKbn
            End Get
        End Property
        
        Public ReadOnly Property YagoFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYagoFurigana
            End Get
        End Property
        
        Public ReadOnly Property YagoFuriganaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYagoFuriganaKbn
            End Get
        End Property
        
        Public ReadOnly Property YagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYago
            End Get
        End Property
        
        Public ReadOnly Property YagoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYagoKbn
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaFurigana
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaFuriganaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaFuriganaKbn
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaName
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaNameKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Together with ToKazeiKikanColumn, this exposes the start-and-end pair of columns.
        ''' IsFromKazeiKikanNull and IsToKazeiKikanNull on the row class read through these two
        ''' properties.
        ''' </summary>
        Public ReadOnly Property FromKazeiKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromKazeiKikan
            End Get
        End Property
        
        Public ReadOnly Property ToKazeiKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToKazeiKikan
            End Get
        End Property
        
        Public ReadOnly Property ShinkokushoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokushoKbn
            End Get
        End Property
        
        Public ReadOnly Property FromChukanShinkokuKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromChukanShinkokuKikan
            End Get
        End Property
        
        Public ReadOnly Property ToChukanShinkokuKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToChukanShinkokuKikan
            End Get
        End Property
        
        ''' <summary>
        ''' Every KaniKingaku property from here to KaniKingaku26KbnColumn exposes one numbered
        ''' column. Properties ending in KbnColumn exist only for the ten numbers that have a Kbn
        ''' field.
        ''' </summary>
        Public ReadOnly Property KaniKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku1
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku1Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku2
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku2Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku3
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku3KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku3Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku4
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku4KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku4Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku5
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku5KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku5Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku6
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku6KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku6Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku7
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku8
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku9
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku10
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku11
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku12
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku13
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku14
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku15
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku15KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku15Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku16
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku17
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku17KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku17Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku18
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku18KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku18Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku19
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku20
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku21
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku22
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku23
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku24
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku25
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku26
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku26KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku26Kbn
            End Get
        End Property
        
        Public ReadOnly Property KappuKijunYukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKappuKijunYuko
            End Get
        End Property
        
        Public ReadOnly Property KappuKijunMukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKappuKijunMuko
            End Get
        End Property
        
        Public ReadOnly Property NobebaraiKijunYukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNobebaraiKijunYuko
            End Get
        End Property
        
        Public ReadOnly Property NobebaraiKijunMukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNobebaraiKijunMuko
            End Get
        End Property
        
        Public ReadOnly Property KojiShinkoKijunYukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojiShinkoKijunYuko
            End Get
        End Property
        
        Public ReadOnly Property KojiShinkoKijunMukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojiShinkoKijunMuko
            End Get
        End Property
        
        Public ReadOnly Property GenkinShugiYukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenkinShugiYuko
            End Get
        End Property
        
        Public ReadOnly Property GenkinShugiMukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenkinShugiMuko
            End Get
        End Property
        
        Public ReadOnly Property TokureiYukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiYuko
            End Get
        End Property
        
        Public ReadOnly Property TokureiMukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiMuko
            End Get
        End Property
        
        ''' <summary>
        ''' The KazeiUriage properties are grouped four per index in the same order as the fields.
        ''' For example, index 3 exposes KazeiUriage3KingakuColumn, KazeiUriage3KingakuKbnColumn,
        ''' KazeiUriage3RateColumn and KazeiUriage3RateKbnColumn.
        ''' </summary>
        Public ReadOnly Property KazeiUriage1KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage1Kingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage1KingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage1KingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage1RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage1Rate
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage1RateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage1RateKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage2KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage2Kingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage2KingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage2KingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage2RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage2Rate
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage2RateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage2RateKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage3KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage3Kingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage3KingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage3KingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage3RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage3Rate
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage3RateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage3RateKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage4KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage4Kingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage4KingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage4KingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage4RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage4Rate
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage4RateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage4RateKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage5KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage5Kingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage5KingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage5KingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage5RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage5Rate
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage5RateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage5RateKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage6KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage6Kingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage6KingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage6KingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage6RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage6Rate
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage6RateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage6RateKbn
            End Get
        End Property
        
        Public ReadOnly Property TokureitekiyoYukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureitekiyoYuko
            End Get
        End Property
        
        Public ReadOnly Property TokureitekiyoMukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureitekiyoMuko
            End Get
        End Property
        
        Public ReadOnly Property BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankName
            End Get
        End Property
        
        Public ReadOnly Property BankKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankKbn
            End Get
        End Property
        
        Public ReadOnly Property ShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenName
            End Get
        End Property
        
        Public ReadOnly Property ShitenNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenNameKbn
            End Get
        End Property
        
        Public ReadOnly Property ShitenKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenKbn
            End Get
        End Property
        
        Public ReadOnly Property YokinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokinName
            End Get
        End Property
        
        Public ReadOnly Property KozaBangoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaBango
            End Get
        End Property
        
        Public ReadOnly Property KozaBangoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaBangoKbn
            End Get
        End Property
        
        Public ReadOnly Property YubinkyokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYubinkyokuName
            End Get
        End Property
        
        Public ReadOnly Property YokinNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokinNo1
            End Get
        End Property
        
        Public ReadOnly Property YokinNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokinNo2
            End Get
        End Property
        
        Public ReadOnly Property Zeirishiho30JoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeirishiho30Jo
            End Get
        End Property
        
        Public ReadOnly Property Zeirishiho30JoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeirishiho30JoKbn
            End Get
        End Property
        
        Public ReadOnly Property Zeirishiho33Jo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeirishiho33Jo2
            End Get
        End Property
        
        Public ReadOnly Property Zeirishiho33Jo2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeirishiho33Jo2Kbn
            End Get
        End Property
        
        Public ReadOnly Property RangaiUpper1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangaiUpper1
            End Get
        End Property
        
        Public ReadOnly Property RangaiUpper2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangaiUpper2
            End Get
        End Property
        
        Public ReadOnly Property RangaiLower1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangaiLower1
            End Get
        End Property
        
        Public ReadOnly Property RangaiLower2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangaiLower2
            End Get
        End Property
        
        Public ReadOnly Property CoronaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoronaKbn
            End Get
        End Property
        
        Public ReadOnly Property ShinkokushoYoshiki2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokushoYoshiki2Kbn
            End Get
        End Property
        
        Public ReadOnly Property FurikaeKeizokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurikaeKeizokuKbn
            End Get
        End Property
        
        Public ReadOnly Property KozaDoiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaDoiKbn
            End Get
        End Property
        
        Public ReadOnly Property TsuchiKiboKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuchiKiboKbn
            End Get
        End Property
        
        ''' <summary>
        ''' RowVersionColumn and LastUpdateUserIDColumn expose two of the three trailing bookkeeping
        ''' fields, the same way as all the other properties.
        ''' </summary>
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
    End Class
    
    Partial Public Class T_Shz10PerShinkokushoKaniRow
        ''' <summary>
        ''' Each IsNull helper goes through the row's table field to the typed column property and
        ''' asks DataRow.IsNull. It returns True when the stored value is DBNull, so callers can
        ''' test a column before reading a typed value from it.
        ''' </summary>
        Public Function IsFromKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.FromKazeiKikanColumn)
        End Function
        
        Public Function IsToKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.ToKazeiKikanColumn)
        End Function
        
        Public Function IsShinkokushoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.ShinkokushoKbnColumn)
        End Function
        
        Public Function IsFromChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.FromChukanShinkokuKikanColumn)
        End Function
        
        Public Function IsToChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.ToChukanShinkokuKikanColumn)
        End Function
        
        Public Function IsKaniKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku1Column)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into the column. This marks an Unchanged row as Modified and raises the
        ''' table's column and row change events. If the column does not allow DBNull, DataRow
        ''' rejects the assignment with an exception.
        ''' </summary>
        Public Sub SetKaniKingaku1Null()
            Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Is/Set pairs appear here only for KaniKingaku 1, 6, 10, 13, 15, 16, 21 and 24. Other
        ''' KaniKingaku columns have no null helpers on this row class.
        ''' </summary>
        Public Function IsKaniKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku6Column)
        End Function
        
        Public Sub SetKaniKingaku6Null()
            Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku10Column)
        End Function
        
        Public Sub SetKaniKingaku10Null()
            Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku13Column)
        End Function
        
        Public Sub SetKaniKingaku13Null()
            Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku13Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku15Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku15Column)
        End Function
        
        Public Sub SetKaniKingaku15Null()
            Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku15Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku16Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku16Column)
        End Function
        
        Public Sub SetKaniKingaku16Null()
            Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku16Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku21Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku21Column)
        End Function
        
        Public Sub SetKaniKingaku21Null()
            Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku21Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku24Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku24Column)
        End Function
        
        Public Sub SetKaniKingaku24Null()
            Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku24Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Yuko/Muko helpers only test for DBNull and have no matching setter. Clearing one of
        ''' these columns has to be done by assigning DBNull through the row's indexer.
        ''' </summary>
        Public Function IsKappuKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KappuKijunYukoColumn)
        End Function
        
        Public Function IsKappuKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KappuKijunMukoColumn)
        End Function
        
        Public Function IsNobebaraiKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.NobebaraiKijunYukoColumn)
        End Function
        
        Public Function IsNobebaraiKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.NobebaraiKijunMukoColumn)
        End Function
        
        Public Function IsKojiShinkoKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KojiShinkoKijunYukoColumn)
        End Function
        
        Public Function IsKojiShinkoKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KojiShinkoKijunMukoColumn)
        End Function
        
        Public Function IsGenkinShugiYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.GenkinShugiYukoColumn)
        End Function
        
        Public Function IsGenkinShugiMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.GenkinShugiMukoColumn)
        End Function
        
        Public Function IsTokureiYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.TokureiYukoColumn)
        End Function
        
        Public Function IsTokureiMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.TokureiMukoColumn)
        End Function
        
        ''' <summary>
        ''' KazeiUriage1 through KazeiUriage5 have both an IsNull check and a Set helper for their
        ''' Kingaku column. Their Rate and Kbn columns have no helpers.
        ''' </summary>
        Public Function IsKazeiUriage1KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1KingakuColumn)
        End Function
        
        Public Sub SetKazeiUriage1KingakuNull()
            Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1KingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage2KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2KingakuColumn)
        End Function
        
        Public Sub SetKazeiUriage2KingakuNull()
            Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2KingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage3KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3KingakuColumn)
        End Function
        
        Public Sub SetKazeiUriage3KingakuNull()
            Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3KingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage4KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4KingakuColumn)
        End Function
        
        Public Sub SetKazeiUriage4KingakuNull()
            Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4KingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage5KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5KingakuColumn)
        End Function
        
        Public Sub SetKazeiUriage5KingakuNull()
            Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5KingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For index 6, only setters are present, and they cover both Kingaku and Rate. Testing
        ''' these columns for DBNull goes through IsNull with KazeiUriage6KingakuColumn or
        ''' KazeiUriage6RateColumn.
        ''' </summary>
        Public Sub SetKazeiUriage6KingakuNull()
            Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6KingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetKazeiUriage6RateNull()
            Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTokureitekiyoYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.TokureitekiyoYukoColumn)
        End Function
        
        Public Function IsTokureitekiyoMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.TokureitekiyoMukoColumn)
        End Function
        
        ''' <summary>
        ''' BankName has only an IsNull check. KozaBango below has both the check and a setter that
        ''' writes DBNull.
        ''' </summary>
        Public Function IsBankNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.BankNameColumn)
        End Function
        
        Public Function IsKozaBangoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.KozaBangoColumn)
        End Function
        
        Public Sub SetKozaBangoNull()
            Me(Me.tableT_Shz10PerShinkokushoKani.KozaBangoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' These two checks cover Zeirishiho30Jo and Zeirishiho33Jo2. Their Kbn companions can be
        ''' tested through IsNull with Zeirishiho30JoKbnColumn or Zeirishiho33Jo2KbnColumn.
        ''' </summary>
        Public Function IsZeirishiho30JoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho30JoColumn)
        End Function
        
        Public Function IsZeirishiho33Jo2Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho33Jo2Column)
        End Function
    End Class
    
    ''' <summary>
    ''' Event data for T_Shz10PerShinkokushoKaniRowChangeEventHandler. It pairs the typed row with
    ''' the DataRowAction, so handlers need no cast from a plain DataRow.
    ''' </summary>
    Public Class T_Shz10PerShinkokushoKaniRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are set only in the constructor and exposed through read-only
        ''' properties, so a handler cannot swap the row or action that other handlers see.
        ''' </summary>
        Private eventRow As T_Shz10PerShinkokushoKaniRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments as given without checking them. A Nothing row is kept as Nothing
        ''' and comes back from Row unchanged.
        ''' </summary>
        Public Sub New(ByVal row As T_Shz10PerShinkokushoKaniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As T_Shz10PerShinkokushoKaniRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Reports which operation triggered the notification, such as Add, Change or Delete, so
        ''' one handler can branch on the kind of change.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
