Option Strict Off
Option Explicit On

'''<summary>
'''Shz8perShinkokushoIppanData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz8perShinkokushoIppanData
    ''' <summary>
    ''' Same text that InitClass assigns to DataSetName. If one of the two is edited, the other must
    ''' match, or code comparing a dataset's name with this constant will stop matching.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz8perShinkokushoIppanData"
    
    ''' <summary>
    ''' Cached typed reference to the dataset's only table, so callers do not look it up by name
    ''' each time. InitVars reassigns it after Clone and after any removal from Tables. If no table
    ''' named "T_Shz8perShinkokushoIppan" is left, Tables returns Nothing for that name and this
    ''' field becomes Nothing.
    ''' </summary>
    Private tableT_Shz8perShinkokushoIppan As T_Shz8perShinkokushoIppanDataTable
    
    ''' <summary>
    ''' The order matters. InitClass runs between BeginInit and EndInit, and only then are the
    ''' schema handlers attached. Adding the table inside InitClass therefore never reaches
    ''' SchemaChanged, and SchemaChanged only reacts to removals in any case.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both Tables and Relations. Removing a relation also re-runs
        ' InitVars, which re-reads the table by name and leaves the field as it was while the
        ' table is still present.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than searching Tables, so the result is whatever InitVars or
    ''' InitClass last stored. That is Nothing once the table has been removed from the dataset.
    ''' </summary>
    Public ReadOnly Property T_Shz8perShinkokushoIppan() As T_Shz8perShinkokushoIppanDataTable
        Get
            Return Me.tableT_Shz8perShinkokushoIppan
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the schema with the same InitClass the constructor uses, bracketed by BeginInit and
    ''' EndInit in the same way, but without attaching the schema-change handlers.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone produces the copy, but the copy's cached field would still need pointing at
    ''' its own table. InitVars on the clone looks the table up by name inside the clone, so the
    ''' clone's T_Shz8perShinkokushoIppan returns the clone's table and not this dataset's. The
    ''' schema serialization mode is then copied explicitly so the clone serializes the same way.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' CType to this class relies on the base Clone returning an instance of the same runtime
        ' type. If it did not, the cast would throw InvalidCastException.
        Dim cln As Shz8perShinkokushoIppanData = CType(MyBase.Clone,Shz8perShinkokushoIppanData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Parameterless form used by Clone and SchemaChanged. It always asks for the table's own
    ''' InitVars as well as refreshing the dataset's field.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks up the table by its fixed name and casts it to the typed table class. If a plain
    ''' DataTable with that name has been added in its place, the CType throws InvalidCastException.
    ''' With initTable False only the dataset's field is refreshed and the table's InitVars is not
    ''' called.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_Shz8perShinkokushoIppan = CType(MyBase.Tables("T_Shz8perShinkokushoIppan"),T_Shz8perShinkokushoIppanDataTable)
        If (initTable = true) Then
            ' The lookup yields Nothing when the table was removed, so the table's InitVars is
            ' only called on a table that is actually present. Example: after Tables.Remove of
            ' this table, the field becomes Nothing and nothing further runs.
            If (Not (Me.tableT_Shz8perShinkokushoIppan) Is Nothing) Then
                Me.tableT_Shz8perShinkokushoIppan.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets dataset-wide settings, then creates the one table and adds it. After this, the field
    ''' and Tables hold the same instance, which is the state InitVars re-establishes later by
    ''' looking the table up by name.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "Shz8perShinkokushoIppanData"
        Me.Prefix = ""
        ' With constraints enforced, rows that break a constraint are rejected as they are added
        ' or changed, rather than being caught later when EnforceConstraints is switched on.
        Me.EnforceConstraints = true
        ' IncludeSchema writes the schema along with the data when the dataset is serialized. A
        ' reader of the stream can then rebuild the table definition from the stream itself.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_Shz8perShinkokushoIppan = New T_Shz8perShinkokushoIppanDataTable()
        ' The table must be added under the name the default constructor gives it, because
        ' InitVars later finds it by that exact name.
        MyBase.Tables.Add(Me.tableT_Shz8perShinkokushoIppan)
        ' Set after the table has joined Tables, so the dataset-wide case-sensitive string
        ' comparison is in place once the table belongs to the dataset.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Acts only on Remove, so adding tables or relations, or a Refresh action, leaves the cached
    ''' field untouched. A removal of any table or relation triggers a full InitVars, not just a
    ''' removal of this table.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_Shz8perShinkokushoIppanDataTable
        ''' <summary>
        ''' The table name is set before InitClass runs. The name must stay
        ''' "T_Shz8perShinkokushoIppan", because the dataset's InitVars looks the table up by that
        ''' exact name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz8perShinkokushoIppan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a typed table from an existing DataTable's settings only: no columns or rows are
        ''' copied here. The source must belong to a dataset, since every comparison reads
        ''' table.DataSet, and a Nothing DataSet throws NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its own dataset. A value the source merely shares with its dataset is therefore
            ' not copied onto the new table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared through ToString, which gives the culture name. For example, a
            ' table with "ja-JP" inside a dataset with "en-US" differs, so the table's Locale is
            ' copied; if both were "ja-JP", nothing would be copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each column property returns the stored DataColumn field directly, with no name lookup.
        ''' Callers can use it for typed indexing, such as row(table.JimushoIDColumn), and the
        ''' result is whatever that field currently holds.
        ''' </summary>
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        ''' <summary>
        ''' NaibuID sits next to JimushoID at the head of the column list, and the schema defines it
        ''' through the field this property returns.
        ''' </summary>
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        ''' <summary>
        ''' ShinkokushoSofuKbn has no value column paired with it. It is one of several standalone
        ''' Kbn columns, alongside ShinkokushoKbn, BankKbn and ShitenKbn.
        ''' </summary>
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
        
        ''' <summary>
        ''' Many value columns, such as ZeimuShochoName, have a companion column whose name adds
        ''' Kbn. Code reading or writing the value should handle its Kbn partner alongside it,
        ''' because each pair is exposed as two independent columns.
        ''' </summary>
        Public ReadOnly Property ZeimuShochoNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeimuShochoNameKbn
            End Get
        End Property
        
        ''' <summary>
        ''' NozeichiAddressInyoMotoKbn is a Kbn column without a matching value column of the same
        ''' stem. It sits before the two address columns, which share the single NozeichiAddressKbn
        ''' below.
        ''' </summary>
        Public ReadOnly Property NozeichiAddressInyoMotoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiAddressInyoMotoKbn
            End Get
        End Property
        
        ''' <summary>
        ''' The address is split across NozeichiAddress1 and NozeichiAddress2, with one Kbn column
        ''' covering both rather than one for each.
        ''' </summary>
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
        
        ''' <summary>
        ''' Furigana and name columns come in parallel pairs: YagoFurigana with Yago, and
        ''' DaihyoshaFurigana with DaihyoshaName. Each has its own Kbn column.
        ''' </summary>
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
        ''' KeiriTantoshaName follows the same value-plus-Kbn pattern as the other name columns.
        ''' </summary>
        Public ReadOnly Property KeiriTantoshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriTantoshaName
            End Get
        End Property
        
        Public ReadOnly Property KeiriTantoshaNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriTantoshaNameKbn
            End Get
        End Property
        
        ''' <summary>
        ''' FromKazeiKikan and ToKazeiKikan form a From/To pair bounding one period.
        ''' FromChukanShinkokuKikan and ToChukanShinkokuKikan below form a second pair, and neither
        ''' pair has Kbn columns.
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
        ''' The IppanKingaku columns are numbered 1 to 26. Only 1 to 6 and 15 to 18 have a Kbn
        ''' companion, so a loop over the numbers cannot assume an IppanKingakuNKbn column exists
        ''' for every N.
        ''' </summary>
        Public ReadOnly Property IppanKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku1
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku1Kbn
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku2
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku2Kbn
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku3
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku3KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku3Kbn
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku4
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku4KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku4Kbn
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku5
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku5KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku5Kbn
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku6
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku6KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku6Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' From IppanKingaku7 to IppanKingaku14 there is no Kbn companion, so these properties
        ''' alternate no longer.
        ''' </summary>
        Public ReadOnly Property IppanKingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku7
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku8
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku9
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku10
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku11
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku12
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku13
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku14
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku15
            End Get
        End Property
        
        ''' <summary>
        ''' IppanKingaku15 to IppanKingaku18 resume the value-plus-Kbn pairing.
        ''' </summary>
        Public ReadOnly Property IppanKingaku15KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku15Kbn
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku16
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku16KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku16Kbn
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku17
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku17KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku17Kbn
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku18
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku18KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku18Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' IppanKingaku19 to IppanKingaku26 are value columns only.
        ''' </summary>
        Public ReadOnly Property IppanKingaku19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku19
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku20
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku21
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku22
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku23
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku24
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku25
            End Get
        End Property
        
        Public ReadOnly Property IppanKingaku26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIppanKingaku26
            End Get
        End Property
        
        ''' <summary>
        ''' Six Yuko/Muko pairs follow: KappuKijun, NobebaraiKijun, KojiShinkoKijun, GenkinShugi and
        ''' Tokurei. Each item is represented by two separate columns rather than one, and the
        ''' schema alone does not tie the two together.
        ''' </summary>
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
        ''' KoujoZeigakuCalc and KijunkikanKazeiuriage stand alone, with no Kbn column.
        ''' </summary>
        Public ReadOnly Property KoujoZeigakuCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoujoZeigakuCalc
            End Get
        End Property
        
        Public ReadOnly Property KijunkikanKazeiuriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKijunkikanKazeiuriage
            End Get
        End Property
        
        ''' <summary>
        ''' KazeiHyojun columns follow the value-plus-Kbn pattern for the 3P, 4P and 6_3P variants.
        ''' The Blank variant lists its Kbn column before its Kingaku column, the reverse of the
        ''' others.
        ''' </summary>
        Public ReadOnly Property KazeiHyojun3PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojun3PKingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiHyojun3PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojun3PKingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiHyojun4PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojun4PKingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiHyojun4PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojun4PKingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiHyojun6_3PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojun6_3PKingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiHyojun6_3PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojun6_3PKingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiHyojunBlankKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojunBlankKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiHyojunBlankKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojunBlankKingaku
            End Get
        End Property
        
        ''' <summary>
        ''' Shohizei repeats the 3P, 4P and 6_3P value-plus-Kbn set. ShohizeiBlankKingaku, however,
        ''' has no Kbn column, unlike KazeiHyojunBlank and ChihoShohizeiBlank.
        ''' </summary>
        Public ReadOnly Property Shohizei3PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei3PKingaku
            End Get
        End Property
        
        Public ReadOnly Property Shohizei3PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei3PKingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property Shohizei4PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei4PKingaku
            End Get
        End Property
        
        Public ReadOnly Property Shohizei4PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei4PKingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property Shohizei6_3PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei6_3PKingaku
            End Get
        End Property
        
        Public ReadOnly Property Shohizei6_3PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei6_3PKingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property ShohizeiBlankKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiBlankKingaku
            End Get
        End Property
        
        ''' <summary>
        ''' ChihoShohizei has only 4P and 6_3P variants, with no 3P, plus a Blank Kbn and Kingaku
        ''' pair.
        ''' </summary>
        Public ReadOnly Property ChihoShohizei4PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShohizei4PKingaku
            End Get
        End Property
        
        Public ReadOnly Property ChihoShohizei4PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShohizei4PKingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property ChihoShohizei6_3PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShohizei6_3PKingaku
            End Get
        End Property
        
        Public ReadOnly Property ChihoShohizei6_3PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShohizei6_3PKingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property ChihoShohizeiBlankKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShohizeiBlankKbn
            End Get
        End Property
        
        Public ReadOnly Property ChihoShohizeiBlankKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShohizeiBlankKingaku
            End Get
        End Property
        
        ''' <summary>
        ''' Bank columns: BankName pairs with BankKbn, while ShitenName has both ShitenNameKbn and a
        ''' separate ShitenKbn, so the two Shiten Kbn columns must not be confused.
        ''' </summary>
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
        
        ''' <summary>
        ''' YokinName and YubinkyokuName have no Kbn column, and KozaBango does. YokinNo is split
        ''' across two columns, YokinNo1 and YokinNo2.
        ''' </summary>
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
        
        ''' <summary>
        ''' The four Rangai columns, Upper1, Upper2, Lower1 and Lower2, are value columns without
        ''' Kbn companions.
        ''' </summary>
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
        
        ''' <summary>
        ''' RowVersion, LastUpdateUserID and LastUpdateTime close the column list and have no Kbn
        ''' columns.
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
        
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        ''' <summary>
        ''' Same figure as Rows.Count. Rows marked Deleted stay in Rows until AcceptChanges, so they
        ''' are still counted here.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts the row to the typed row class. An index outside 0 to
        ''' Count minus 1 throws, as does the cast if the row at that position is not a
        ''' T_Shz8perShinkokushoIppanRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz8perShinkokushoIppanRow
            Get
                Return CType(Me.Rows(index),T_Shz8perShinkokushoIppanRow)
            End Get
        End Property
        
        ''' <summary>
        ''' This event and the two below use the typed
        ''' T_Shz8perShinkokushoIppanRowChangeEventHandler delegate, so their handlers must match
        ''' that signature rather than the base DataRowChangeEventHandler.
        ''' </summary>
        Public Event T_Shz8perShinkokushoIppanRowChanging As T_Shz8perShinkokushoIppanRowChangeEventHandler
        
        ''' <summary>
        ''' Declared separately from the base RowChanged event, so a handler attached here does not
        ''' appear on the base DataTable event.
        ''' </summary>
        Public Event T_Shz8perShinkokushoIppanRowChanged As T_Shz8perShinkokushoIppanRowChangeEventHandler
        
        ''' <summary>
        ''' No typed counterpart for a row-deleting notification is declared alongside these three
        ''' events.
        ''' </summary>
        Public Event T_Shz8perShinkokushoIppanRowDeleted As T_Shz8perShinkokushoIppanRowChangeEventHandler
    End Class
End Class
