Option Strict Off
Option Explicit On

'''<summary>
'''ShzV272ShinkokushoIppanData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class ShzV272ShinkokushoIppanData
    ''' <summary>
    ''' The same text is assigned to DataSetName in InitClass. Code that identifies this data set by
    ''' the constant and code that reads DataSetName agree only while both literals are equal, so
    ''' they must be changed together.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzV272ShinkokushoIppanData"
    
    ''' <summary>
    ''' Typed shortcut to the single table in Tables. InitClass creates it, and InitVars re-reads it
    ''' by name. After Clone, or after the table leaves Tables, it must be refreshed; otherwise it
    ''' keeps pointing at a table that is no longer part of this instance.
    ''' </summary>
    Private tableT_ShzV272ShinkokushoIppan As T_ShzV272ShinkokushoIppanDataTable
    
    ''' <summary>
    ''' Builds the schema inside a BeginInit/EndInit bracket. SchemaChanged is attached to both
    ''' collections before EndInit runs, so later removals keep the cached table field in step.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit must come before InitClass so the table is added while the data set is
        ' initializing; EndInit below closes the bracket.
        Me.BeginInit
        Me.InitClass
        ' One handler instance serves both Tables and Relations. It reacts only to removals, so
        ' tables or relations added later leave the cached field untouched.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field instead of looking the table up. It therefore yields Nothing once
    ''' the table has been removed and SchemaChanged has re-run InitVars.
    ''' </summary>
    Public ReadOnly Property T_ShzV272ShinkokushoIppan() As T_ShzV272ShinkokushoIppanDataTable
        Get
            Return Me.tableT_ShzV272ShinkokushoIppan
        End Get
    End Property
    
    ''' <summary>
    ''' Repeats the constructor's schema build but does not attach SchemaChanged to Tables or
    ''' Relations. A data set initialized through this override does not refresh its cached table
    ''' when one is removed.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone produces a new instance of this class with the schema copied. The copy's cached
    ''' field is then rebound from its own Tables, so T_ShzV272ShinkokushoIppan on the clone returns
    ''' the clone's table rather than Nothing or this instance's table.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzV272ShinkokushoIppanData = CType(MyBase.Clone,ShzV272ShinkokushoIppanData)
        ' Without this call the clone's typed property would not refer to the table that lives
        ' inside the clone.
        cln.InitVars
        ' Copied explicitly so the clone serializes its schema the same way as the original, which
        ' InitClass set to IncludeSchema.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Overloads Sub InitVars()
        ' Passing True also re-initializes the table's own column references; Clone and
        ' SchemaChanged both go through this form.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by the fixed name "T_ShzV272ShinkokushoIppan". With initTable False, only
    ''' the data-set field is refreshed and the table's column fields stay as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' If no table of that name exists, the indexer yields Nothing and the field becomes
        ' Nothing. If a table of that name exists but is not the typed table class, CType raises
        ' InvalidCastException.
        Me.tableT_ShzV272ShinkokushoIppan = CType(MyBase.Tables("T_ShzV272ShinkokushoIppan"),T_ShzV272ShinkokushoIppanDataTable)
        If (initTable = true) Then
            ' Guards the removal case. After the table leaves Tables, the lookup above returns
            ' Nothing, and calling InitVars on it would raise NullReferenceException.
            If (Not (Me.tableT_ShzV272ShinkokushoIppan) Is Nothing) Then
                Me.tableT_ShzV272ShinkokushoIppan.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets data-set options, then creates and adds the one typed table. It must run only once per
    ''' instance, because a second run would add another table with the same name.
    ''' </summary>
    Private Sub InitClass()
        ' Must stay equal to TypeDataSetId above.
        Me.DataSetName = "ShzV272ShinkokushoIppanData"
        Me.Prefix = ""
        ' With constraints enforced, a violation in the table raises ConstraintException at the
        ' point of the change instead of being deferred.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization write the full schema alongside the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' A fresh table is created on every call. Adding a second table with this name would make
        ' Tables.Add raise DuplicateNameException, which is why InitClass runs once per instance.
        Me.tableT_ShzV272ShinkokushoIppan = New T_ShzV272ShinkokushoIppanDataTable()
        MyBase.Tables.Add(Me.tableT_ShzV272ShinkokushoIppan)
        ' Set after the table is already in Tables. The table's string comparisons follow this
        ' setting unless the table sets its own CaseSensitive.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Handles only Remove actions; Add and Refresh are ignored. When a table or relation is taken
    ''' out, InitVars re-reads the table by name, so the cached field becomes Nothing rather than
    ''' pointing at a detached table.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Signature shared by the four row events on the table. Subscribers receive the typed row and
    ''' the DataRowAction, wrapped in T_ShzV272ShinkokushoIppanRowChangeEvent.
    ''' </summary>
    Public Delegate Sub T_ShzV272ShinkokushoIppanRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzV272ShinkokushoIppanRowChangeEvent)
    
    Partial Public Class T_ShzV272ShinkokushoIppanDataTable
        ''' <summary>
        ''' Names the table first, then builds its columns between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This name must match the one the data set's InitVars looks up. Otherwise the cached
            ' field becomes Nothing after a clone or a removal.
            Me.TableName = "T_ShzV272ShinkokushoIppan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, without its columns or rows. The
        ''' source table must belong to a data set, because table.DataSet is dereferenced; a
        ''' standalone table raises NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its data set's value. When they match, this table keeps inheriting the value from
            ' whatever data set it later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture-name strings. For example, a source table
            ' using "ja-JP" inside a data set using "en-US" gets its Locale copied, while two
            ' identical names leave Locale inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are not compared with any data-set value, so they are
            ' copied in every case.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each ...Column property from here down to LastUpdateTimeColumn returns a stored column
        ''' field without any lookup. The row class below reaches its columns through these
        ''' properties, taking either the DataColumn itself or its ColumnName.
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
        ''' FromKazeiKikan/ToKazeiKikan and FromChukanShinkokuKikan/ToChukanShinkokuKikan are
        ''' separate columns. The row class has a separate IsNull check for each of the four, so one
        ''' bound can be tested without the other.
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
        ''' IppanKingaku1 to 6 and 15 to 18 each have a matching ...Kbn column; 7 to 14 and 19 to 26
        ''' have none. Code that walks the amounts by number cannot assume a Kbn column exists for
        ''' every index.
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
        ''' These columns come in Yuko/Muko pairs for KappuKijun, NobebaraiKijun, KojiShinkoKijun,
        ''' GenkinShugi and Tokurei. The row class offers an IsNull check for both members of every
        ''' pair.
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
        ''' Amount columns are grouped by the suffixes 3P, 4P and 6_3P plus a Blank slot: first
        ''' KazeiHyojun, then Shohizei, then ChihoShohizei. ChihoShohizei has no 3P column, and
        ''' ShohizeiBlank has a Kingaku column but no Kbn column.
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
        ''' BankName pairs with BankKbn, and ShitenName has both ShitenNameKbn and ShitenKbn.
        ''' YokinName and YubinkyokuName have no Kbn column, and KozaBango pairs with KozaBangoKbn.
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
        ''' RangaiUpper1/2 and RangaiLower1/2 are exposed on the row twice: as a raw Object through
        ''' the N-prefixed property and as a String.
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
        ''' These three columns close the list. The row reads RowVersion as Byte() and
        ''' LastUpdateTime as Date, and both typed getters raise StrongTypingException when the
        ''' stored value cannot be cast.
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
        ''' Counts every entry in Rows. That includes rows marked Deleted, because DataRowCollection
        ''' keeps them until AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position. An index outside 0 to Count - 1 raises
        ''' IndexOutOfRangeException from Rows, and a row that is not a T_ShzV272ShinkokushoIppanRow
        ''' raises InvalidCastException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzV272ShinkokushoIppanRow
            Get
                Return CType(Me.Rows(index),T_ShzV272ShinkokushoIppanRow)
            End Get
        End Property
        
        ''' <summary>
        ''' All four events share the delegate declared on the data set. One handler method can be
        ''' attached to any of them and tell the cases apart through e.Action.
        ''' </summary>
        Public Event T_ShzV272ShinkokushoIppanRowChanging As T_ShzV272ShinkokushoIppanRowChangeEventHandler
        
        Public Event T_ShzV272ShinkokushoIppanRowChanged As T_ShzV272ShinkokushoIppanRowChangeEventHandler
        
        Public Event T_ShzV272ShinkokushoIppanRowDeleting As T_ShzV272ShinkokushoIppanRowChangeEventHandler
        
        Public Event T_ShzV272ShinkokushoIppanRowDeleted As T_ShzV272ShinkokushoIppanRowChangeEventHandler
    End Class
    
    Partial Public Class T_ShzV272ShinkokushoIppanRow
        ''' <summary>
        ''' N-prefixed properties expose the raw stored value, so a DBNull cell comes back as
        ''' DBNull.Value and can be tested. The setter stores any Object it is given.
        ''' </summary>
        Public Property NRangaiUpper1() As Object
            Get
                ' Indexing by ColumnName looks the column up by name on every access; a name that
                ' is not in the table raises ArgumentException.
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiUpper1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the same cell as NRangaiUpper1, but the value goes through NullReplace.NStr before
        ''' it is returned as a String. What comes back for DBNull depends on that helper.
        ''' </summary>
        Public Property RangaiUpper1() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiUpper1Column.ColumnName))
            End Get
            Set
                ' The String is written unchanged; no conversion happens on the way in.
                Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the first Rangai pair: raw Object access here and a String through NStr
        ''' below.
        ''' </summary>
        Public Property NRangaiUpper2() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiUpper2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUpper2() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiUpper2Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Lower pair mirrors the Upper pair: raw Object through NRangaiLower1/2, String
        ''' through NStr.
        ''' </summary>
        Public Property NRangaiLower1() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiLower1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower1() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiLower1Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiLower2() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiLower2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower2() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiLower2Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to RowVersion. Use it to check for DBNull.Value before reading RowVersion,
        ''' whose typed getter raises an exception instead of returning Nothing.
        ''' </summary>
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cast succeeds only when a Byte array is stored.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' A DBNull cell makes this CType raise InvalidCastException. The catch
                    ' rethrows it as StrongTypingException with the original as inner exception,
                    ' so callers must catch StrongTypingException.
                    Return CType(Me(Me.tableT_ShzV272ShinkokushoIppan.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object access to LastUpdateUserID, returning DBNull.Value untouched.
        ''' </summary>
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns LastUpdateUserID through NStr, in the same way as the Rangai strings.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads LastUpdateTime without any exception, even when the cell holds DBNull.
        ''' </summary>
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Date form of the NLastUpdateTime cell; its setter stores the Date directly.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    ' CType from Object to Date fails on DBNull with InvalidCastException, which
                    ' is turned into StrongTypingException below.
                    Return CType(Me(Me.tableT_ShzV272ShinkokushoIppan.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null method passes the DataColumn object to DataRow.IsNull, which skips the
        ''' name lookup the N-prefixed properties perform. It returns True only when the current
        ''' value is DBNull, so an empty string or zero counts as not null.
        ''' </summary>
        Public Function IsFromKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.FromKazeiKikanColumn)
        End Function
        
        Public Function IsToKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.ToKazeiKikanColumn)
        End Function
        
        Public Function IsShinkokushoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.ShinkokushoKbnColumn)
        End Function
        
        Public Function IsFromChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.FromChukanShinkokuKikanColumn)
        End Function
        
        Public Function IsToChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.ToChukanShinkokuKikanColumn)
        End Function
        
        ''' <summary>
        ''' Amount checks come in Is/Set pairs for IppanKingaku1, 5, 6, 10, 13, 21 and 24. Call the
        ''' Is form before a typed read to avoid a failed cast.
        ''' </summary>
        Public Function IsIppanKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku1Column)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull, which is the DBNull.Value object; afterwards IsIppanKingaku1Null
        ''' returns True. Whether the write is accepted depends on the column's AllowDBNull.
        ''' </summary>
        Public Sub SetIppanKingaku1Null()
            Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku5Column)
        End Function
        
        Public Sub SetIppanKingaku5Null()
            Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku6Column)
        End Function
        
        Public Sub SetIppanKingaku6Null()
            Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku10Column)
        End Function
        
        Public Sub SetIppanKingaku10Null()
            Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku13Column)
        End Function
        
        Public Sub SetIppanKingaku13Null()
            Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku13Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku21Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku21Column)
        End Function
        
        Public Sub SetIppanKingaku21Null()
            Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku21Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIppanKingaku24Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku24Column)
        End Function
        
        Public Sub SetIppanKingaku24Null()
            Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku24Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The two members of each Yuko/Muko pair are read independently; these checks do not
        ''' compare one with the other.
        ''' </summary>
        Public Function IsKappuKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.KappuKijunYukoColumn)
        End Function
        
        Public Function IsKappuKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.KappuKijunMukoColumn)
        End Function
        
        Public Function IsNobebaraiKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.NobebaraiKijunYukoColumn)
        End Function
        
        Public Function IsNobebaraiKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.NobebaraiKijunMukoColumn)
        End Function
        
        Public Function IsKojiShinkoKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.KojiShinkoKijunYukoColumn)
        End Function
        
        Public Function IsKojiShinkoKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.KojiShinkoKijunMukoColumn)
        End Function
        
        Public Function IsGenkinShugiYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.GenkinShugiYukoColumn)
        End Function
        
        Public Function IsGenkinShugiMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.GenkinShugiMukoColumn)
        End Function
        
        Public Function IsTokureiYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.TokureiYukoColumn)
        End Function
        
        Public Function IsTokureiMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.TokureiMukoColumn)
        End Function
        
        ''' <summary>
        ''' KijunkikanKazeiuriage can be both tested for DBNull and cleared to DBNull through the
        ''' pair below.
        ''' </summary>
        Public Function IsKijunkikanKazeiuriageNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.KijunkikanKazeiuriageColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IsKijunkikanKazeiuriageNull returns True for the current row version.
        ''' </summary>
        Public Sub SetKijunkikanKazeiuriageNull()
            Me(Me.tableT_ShzV272ShinkokushoIppan.KijunkikanKazeiuriageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiHyojun3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun3PKingakuColumn)
        End Function
        
        Public Sub SetKazeiHyojun3PKingakuNull()
            Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun3PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiHyojun4PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun4PKingakuColumn)
        End Function
        
        Public Sub SetKazeiHyojun4PKingakuNull()
            Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun4PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' To check the result, pass KazeiHyojun6_3PKingakuColumn to the row's IsNull.
        ''' </summary>
        Public Sub SetKazeiHyojun6_3PKingakuNull()
            Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun6_3PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the Kbn slot of the Blank group only; KazeiHyojunBlankKingaku is cleared
        ''' separately by its own method below.
        ''' </summary>
        Public Sub SetKazeiHyojunBlankKbnNull()
            Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojunBlankKbnColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiHyojunBlankKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojunBlankKingakuColumn)
        End Function
        
        Public Sub SetKazeiHyojunBlankKingakuNull()
            Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojunBlankKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShohizei3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.Shohizei3PKingakuColumn)
        End Function
        
        Public Sub SetShohizei3PKingakuNull()
            Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei3PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShohizei4PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.Shohizei4PKingakuColumn)
        End Function
        
        Public Sub SetShohizei4PKingakuNull()
            Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei4PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' To test this cell afterwards, pass Shohizei6_3PKingakuColumn to the row's IsNull.
        ''' </summary>
        Public Sub SetShohizei6_3PKingakuNull()
            Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei6_3PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShohizeiBlankKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.ShohizeiBlankKingakuColumn)
        End Function
        
        Public Sub SetShohizeiBlankKingakuNull()
            Me(Me.tableT_ShzV272ShinkokushoIppan.ShohizeiBlankKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The four ChihoShohizei clear methods write DBNull into the 4P, 6_3P, BlankKbn and
        ''' BlankKingaku cells one at a time; clearing one leaves the others unchanged.
        ''' </summary>
        Public Sub SetChihoShohizei4PKingakuNull()
            Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei4PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetChihoShohizei6_3PKingakuNull()
            Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei6_3PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetChihoShohizeiBlankKbnNull()
            Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizeiBlankKbnColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetChihoShohizeiBlankKingakuNull()
            Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizeiBlankKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests for DBNull only, so an empty string stored in BankName makes this return False.
        ''' </summary>
        Public Function IsBankNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.BankNameColumn)
        End Function
        
        ''' <summary>
        ''' Like the other checks, an empty string in KozaBango is not treated as null.
        ''' </summary>
        Public Function IsKozaBangoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272ShinkokushoIppan.KozaBangoColumn)
        End Function
        
        ''' <summary>
        ''' Clears only KozaBango; KozaBangoKbn keeps its value.
        ''' </summary>
        Public Sub SetKozaBangoNull()
            Me(Me.tableT_ShzV272ShinkokushoIppan.KozaBangoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event payload holding the row and action passed to its constructor. Both properties are
    ''' read-only, so handlers cannot replace the row on the event.
    ''' </summary>
    Public Class T_ShzV272ShinkokushoIppanRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, stored exactly as given to the constructor.
        ''' </summary>
        Private eventRow As T_ShzV272ShinkokushoIppanRow
        
        ''' <summary>
        ''' The DataRowAction that caused the event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' There is no null check on row: a Nothing row is stored and later returned by Row as is.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzV272ShinkokushoIppanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As T_ShzV272ShinkokushoIppanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets a handler attached to several of the table's events tell them apart, for example
        ''' Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
