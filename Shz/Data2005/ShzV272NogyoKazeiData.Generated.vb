Option Strict Off
Option Explicit On

'''<summary>
'''ShzV272NogyoKazeiData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class ShzV272NogyoKazeiData
    ''' <summary>
    ''' Same text that InitClass assigns to DataSetName. Code holding only this constant can
    ''' recognise the dataset by the name it reports. Changing one without the other breaks that
    ''' match.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzV272NogyoKazeiData"
    
    ''' <summary>
    ''' Cached typed reference to the one table this dataset creates. InitClass sets it when the
    ''' table is built. InitVars re-reads it from Tables by name after a clone or a removal. It is
    ''' therefore Nothing whenever Tables holds no entry named T_ShzV272NogyoKazei.
    ''' </summary>
    Private tableT_ShzV272NogyoKazei As T_ShzV272NogyoKazeiDataTable
    
    ''' <summary>
    ''' Builds the schema first and only then starts listening for schema edits. Because the handler
    ''' is attached after InitClass, the Add of the table inside InitClass never reaches
    ''' SchemaChanged. Only later removals from Tables or Relations trigger InitVars.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' InitClass runs inside the BeginInit/EndInit pair, so the dataset treats the schema setup
        ' as one initialisation block and finishes it at EndInit.
        Me.BeginInit
        Me.InitClass
        ' One delegate instance is shared by both collections. Removing a relation therefore
        ' refreshes the cached table field just as removing a table does.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field, not a fresh lookup in Tables. After the table is removed,
    ''' SchemaChanged resets the field through InitVars and this property yields Nothing. Callers
    ''' that let the schema be altered must check for Nothing.
    ''' </summary>
    Public ReadOnly Property T_ShzV272NogyoKazei() As T_ShzV272NogyoKazeiDataTable
        Get
            Return Me.tableT_ShzV272NogyoKazei
        End Get
    End Property
    
    ''' <summary>
    ''' The DataSet base class calls this override when it needs the typed schema rebuilt on an
    ''' existing instance. It repeats the constructor's InitClass inside BeginInit/EndInit. Unlike
    ''' the constructor, it attaches no SchemaChanged handler.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone yields a new instance of this runtime type holding copied tables, which is why
    ''' the CType to ShzV272NogyoKazeiData succeeds. The copy's cached field must then be re-pointed
    ''' by name through InitVars, so that its T_ShzV272NogyoKazei property returns the copy's own
    ''' table.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzV272NogyoKazeiData = CType(MyBase.Clone,ShzV272NogyoKazeiData)
        cln.InitVars
        ' Copied explicitly so the clone serializes its schema the same way as the source:
        ' IncludeSchema from InitClass, unless a caller has changed it.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Shorthand that also refreshes the table itself. SchemaChanged and Clone both come through
    ''' here, so both rebind the field and pass control on to the table's InitVars.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads the table by its fixed name rather than by position. If Tables has no entry of that
    ''' name, the indexer gives Nothing and the field becomes Nothing. If an entry of that name
    ''' exists but is not a T_ShzV272NogyoKazeiDataTable, the CType throws InvalidCastException.
    ''' With initTable False, only the dataset's field is refreshed and the table's InitVars is
    ''' skipped.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_ShzV272NogyoKazei = CType(MyBase.Tables("T_ShzV272NogyoKazei"),T_ShzV272NogyoKazeiDataTable)
        If (initTable = true) Then
            ' Guard needed because the lookup above yields Nothing right after a removal. Calling
            ' InitVars through a Nothing reference would throw NullReferenceException.
            If (Not (Me.tableT_ShzV272NogyoKazei) Is Nothing) Then
                Me.tableT_ShzV272NogyoKazei.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Schema setup shared by the constructor and InitializeDerivedDataSet. Each call builds a new
    ''' table object and adds it. It must therefore run only while Tables lacks a table of that
    ''' name; otherwise Tables.Add rejects the duplicate name with DuplicateNameException.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzV272NogyoKazeiData"
        ' An empty prefix means the dataset's XML elements are written without a namespace prefix.
        Me.Prefix = ""
        ' With constraints enforced, any unique or foreign-key constraint on the table is checked
        ' as each row is added or changed. Checks are not deferred until EnforceConstraints is
        ' switched back on.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized instances carry the full schema with the data. Clone
        ' copies this value onto each copy.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The dataset field is set before the Add, so T_ShzV272NogyoKazei already returns the new
        ' table once InitClass finishes. No InitVars is needed on this path.
        Me.tableT_ShzV272NogyoKazei = New T_ShzV272NogyoKazeiDataTable()
        MyBase.Tables.Add(Me.tableT_ShzV272NogyoKazei)
        ' Set after the table is in the collection. String comparisons in the dataset then treat
        ' "abc" and "ABC" as different values when sorting, filtering with Select and checking
        ' uniqueness.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Reacts only to Remove; Add and Refresh actions pass through unchanged. For example, after
    ''' Tables.Remove("T_ShzV272NogyoKazei"), InitVars finds no table of that name and sets the
    ''' field to Nothing. It then skips the table refresh, so the T_ShzV272NogyoKazei property
    ''' returns Nothing from then on.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Handler signature shared by the four row events declared on the table. The argument carries
    ''' the typed row and the DataRowAction, so subscribers need no cast from DataRow.
    ''' </summary>
    Public Delegate Sub T_ShzV272NogyoKazeiRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzV272NogyoKazeiRowChangeEvent)
    
    Partial Public Class T_ShzV272NogyoKazeiDataTable
        ''' <summary>
        ''' Column fields for JimushoID and NaibuID. Like every column field that follows, each is
        ''' exposed read-only by the matching ...Column property, which returns the field as it
        ''' stands, Nothing included.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Numbered columns suffixed A, B or C. Not every number has all three: 2Kaji has A and C,
        ''' 13 to 16 and 18 have A and C, 19, 20, 23 and 26 have A and B, and 5 to 7 and 32 to 36
        ''' have only A. Code that loops over numbers and suffixes must skip the absent
        ''' combinations.
        ''' </summary>
        Private columnNogyoKazei1A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2KajiA As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2KajiC As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The 2 group is split into a Kaji pair (A, C) and a Jigyo triple (A, B, C), so 2 is the
        ''' only number with two sub-series of columns.
        ''' </summary>
        Private columnNogyoKazei2JigyoA As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoB As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoC As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3C As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' MiseiC has no number, sits between the 3 and 4 groups and has only a C variant. It has
        ''' both an Is...Null and a Set...Null helper on the row.
        ''' </summary>
        Private columnNogyoKazeiMiseiC As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei5A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei6A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei7A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei13A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei13C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei14A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei14C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei15A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei15C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei16A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei16C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei18A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei18C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei19A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei19B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei20A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei20B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei23A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei23B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei26A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei26B As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Name27, Name28 and Name29 each precede their numbered A/B/C group. None of the three has
        ''' an Is...Null or Set...Null helper on the row.
        ''' </summary>
        Private columnNogyoKazeiName27 As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27C As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiName28 As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28C As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiName29 As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31C As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' 32A to 36A are single-column entries. The row reads each of them as Decimal through
        ''' NullReplace.NDec, and also exposes each as a raw Object.
        ''' </summary>
        Private columnNogyoKazei32A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei33A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei34A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei35A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei36A As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The row reads RowVersion as a Byte() array and throws StrongTypingException when the
        ''' cell is DBNull.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Read by the row as a String through NullReplace.NStr rather than by a direct cast.
        ''' </summary>
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Read by the row as Date. A DBNull cell makes that getter throw StrongTypingException, so
        ''' check NLastUpdateTime first.
        ''' </summary>
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name before InitClass runs, and brackets the setup with
        ''' BeginInit/EndInit. The name must stay exactly "T_ShzV272NogyoKazei", because the
        ''' dataset's InitVars finds the table by that string.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzV272NogyoKazei"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table; no columns or rows are copied here.
        ''' The source must belong to a DataSet, since table.DataSet is dereferenced without a
        ''' check.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source overrides its dataset's value. A table
            ' that merely inherits the dataset setting leaves this new table inheriting as well.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, the culture name, e.g. "ja-JP" against
            ' "en-US". A different culture is copied; a matching one is left to be inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Same rule for Namespace: only a value that differs from the owning dataset's
            ' namespace is set explicitly.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison against
            ' the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Column accessors hand out the cached DataColumn field and do no lookup by name. A caller
        ''' can use the result with DataRow.IsNull or as a row indexer to avoid a name lookup per
        ''' access.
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
        
        Public ReadOnly Property NogyoKazei1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei1A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei1B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei1C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei2KajiAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2KajiA
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei2KajiCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2KajiC
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei2JigyoAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2JigyoA
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei2JigyoBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2JigyoB
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei2JigyoCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2JigyoC
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei3A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei3B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei3C
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the MiseiC column object; the row addresses the same cell through this object in
        ''' IsNogyoKazeiMiseiCNull and SetNogyoKazeiMiseiCNull.
        ''' </summary>
        Public ReadOnly Property NogyoKazeiMiseiCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiMiseiC
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei4A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei4B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei4C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei5A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei6A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei7A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei8A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei8B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei8C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei9A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei9B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei9C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei10A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei10BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei10B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei10C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei11A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei11B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei11C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei12A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei12B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei12C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei13A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei13C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei14A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei14C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei15A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei15C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei16AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei16A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei16CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei16C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei17AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei17A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei17BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei17B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei17CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei17C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei18AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei18A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei18CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei18C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei19AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei19A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei19BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei19B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei20AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei20A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei20BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei20B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei21AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei21A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei21BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei21B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei21CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei21C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei22AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei22A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei22BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei22B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei22CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei22C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei23AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei23A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei23BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei23B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei24AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei24A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei24BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei24B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei24CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei24C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei25AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei25A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei25BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei25B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei25CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei25C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei26AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei26A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei26BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei26B
            End Get
        End Property
        
        ''' <summary>
        ''' Gives access to the Name27 column. It has no row-level null helper, so
        ''' IsNull(NogyoKazeiName27Column) is the way to test it for DBNull.
        ''' </summary>
        Public ReadOnly Property NogyoKazeiName27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiName27
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei27AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei27A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei27BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei27B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei27CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei27C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazeiName28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiName28
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei28AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei28A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei28BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei28B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei28CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei28C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazeiName29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiName29
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei29AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei29A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei29BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei29B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei29CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei29C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei30AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei30A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei30BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei30B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei30CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei30C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei31AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei31A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei31BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei31B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei31CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei31C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei32AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei32A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei33AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei33A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei34AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei34A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei35AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei35A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei36AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei36A
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the RowVersion column object. Passing it to DataRow.IsNull lets a caller test
        ''' for DBNull before reading the row's RowVersion, whose getter throws on DBNull.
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
        ''' Mirrors Rows.Count. Rows marked Deleted but not yet accepted still count, while detached
        ''' rows, which are not in Rows, do not. A table with two live rows and one pending deletion
        ''' reports 3.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer, so table(0) gives the first row already typed. The index must lie
        ''' between 0 and Count - 1; an out-of-range index fails inside Rows before the cast runs.
        ''' The cast succeeds for rows this table created.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzV272NogyoKazeiRow
            Get
                Return CType(Me.Rows(index),T_ShzV272NogyoKazeiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Subscribers of these four events receive a T_ShzV272NogyoKazeiRowChangeEvent carrying
        ''' the affected row and the DataRowAction.
        ''' </summary>
        Public Event T_ShzV272NogyoKazeiRowChanging As T_ShzV272NogyoKazeiRowChangeEventHandler
        
        Public Event T_ShzV272NogyoKazeiRowChanged As T_ShzV272NogyoKazeiRowChangeEventHandler
        
        Public Event T_ShzV272NogyoKazeiRowDeleting As T_ShzV272NogyoKazeiRowChangeEventHandler
        
        Public Event T_ShzV272NogyoKazeiRowDeleted As T_ShzV272NogyoKazeiRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was already built. Rows.Add throws ArgumentException for a row that
        ''' already belongs to a table or was created by a different table, so the row must come
        ''' from this table, e.g. via NewRow. Since the dataset enforces constraints, the Add also
        ''' runs constraint checks.
        ''' </summary>
        Public Overloads Sub AddT_ShzV272NogyoKazeiRow(ByVal row As T_ShzV272NogyoKazeiRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class T_ShzV272NogyoKazeiRow
        ''' <summary>
        ''' The N-prefixed property gives the raw stored object, DBNull included. Callers can
        ''' therefore tell an empty cell apart from whatever NDec substitutes in the Decimal
        ''' property below. The column is looked up by name on each access.
        ''' </summary>
        Public Property NNogyoKazei31C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei31CColumn.ColumnName)
            End Get
            Set
                ' Accepts any object. The DataRow converts it to the column's DataType on
                ' assignment and rejects values it cannot convert with ArgumentException.
                ' Assigning DBNull here is how to clear the cell through this property.
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei31CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed view of the same cell. The getter routes the raw value through NullReplace.NDec
        ''' instead of a direct cast, so a DBNull cell does not reach a Decimal cast here. The
        ''' setter stores a Decimal, so it cannot write DBNull; use SetNogyoKazei31CNull or
        ''' NNogyoKazei31C for that.
        ''' </summary>
        Public Property NogyoKazei31C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei31CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei31CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei32A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei32AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same raw/typed pairing as 31C. To find out whether the cell is empty, test with
        ''' IsNogyoKazei32ANull, not by comparing this Decimal with a particular value.
        ''' </summary>
        Public Property NogyoKazei32A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei32AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' With Option Strict Off, assigning a String such as "1200" compiles. The DataRow then
        ''' attempts the conversion to the column's type at run time and raises an error only if
        ''' that fails.
        ''' </summary>
        Public Property NNogyoKazei33A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei33AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei33AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei33A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei33AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei33AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei34A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei34AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei34AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads go through NDec on every call; nothing is cached on the row. A change made via
        ''' NNogyoKazei34A is therefore seen on the next read.
        ''' </summary>
        Public Property NogyoKazei34A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei34AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei34AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei35A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei35AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei35AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 35A has no Is...Null helper on the row. To test for an empty cell, check whether
        ''' NNogyoKazei35A is DBNull before relying on this Decimal.
        ''' </summary>
        Public Property NogyoKazei35A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei35AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei35AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei36A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei36AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei36AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 36A, like 35A, has a Set...Null helper but no Is...Null helper. Its emptiness is visible
        ''' only through NNogyoKazei36A or IsNull on NogyoKazei36AColumn.
        ''' </summary>
        Public Property NogyoKazei36A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei36AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei36AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to RowVersion. Test TypeOf NRowVersion Is DBNull before reading RowVersion,
        ''' whose typed getter throws on an empty cell.
        ''' </summary>
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull cell cannot be cast to Byte(). The resulting InvalidCastException is caught and
        ''' rethrown as StrongTypingException with the original kept as the inner exception. The
        ''' message states that the RowVersion value in T_ShzV272NogyoKazei is DBNull.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzV272NogyoKazei.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike RowVersion and LastUpdateTime, this getter goes through NullReplace.NStr, so an
        ''' empty cell does not end in a cast failure here. The setter stores the string as given.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272NogyoKazei.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so a DBNull cell cannot be cast to it. The InvalidCastException is
        ''' wrapped in StrongTypingException in the same way as RowVersion. Check NLastUpdateTime
        ''' for DBNull first.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzV272NogyoKazei.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the cell through the column object rather than its name; both address the same
        ''' cell as the properties above. As with any current-version read, calling this on a row
        ''' marked Deleted throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Function IsNogyoKazei1ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei1AColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull, which is DBNull.Value. An Unchanged row becomes Modified unless
        ''' an edit is in progress. A column that disallows DBNull rejects the write with
        ''' NoNullAllowedException.
        ''' </summary>
        Public Sub SetNogyoKazei1ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei1BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei1BColumn)
        End Function
        
        Public Sub SetNogyoKazei1BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei1BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' 1C has this setter but no Is...Null companion on the row. Test it with
        ''' IsNull(NogyoKazei1CColumn) taken from the table.
        ''' </summary>
        Public Sub SetNogyoKazei1CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei1CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei2KajiANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei2KajiAColumn)
        End Function
        
        Public Sub SetNogyoKazei2KajiANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2KajiAColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' 2KajiC and 2JigyoC likewise have setters only, while 2KajiA, 2JigyoA and 2JigyoB have
        ''' both helpers.
        ''' </summary>
        Public Sub SetNogyoKazei2KajiCNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2KajiCColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei2JigyoANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoAColumn)
        End Function
        
        Public Sub SetNogyoKazei2JigyoANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoAColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei2JigyoBNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoBColumn)
        End Function
        
        Public Sub SetNogyoKazei2JigyoBNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoBColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei2JigyoCNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoCColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei3ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei3AColumn)
        End Function
        
        Public Sub SetNogyoKazei3ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei3AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei3BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei3BColumn)
        End Function
        
        Public Sub SetNogyoKazei3BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei3BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei3CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei3CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' MiseiC is the one C-suffixed column that has both an Is...Null and a Set...Null helper.
        ''' </summary>
        Public Function IsNogyoKazeiMiseiCNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazeiMiseiCColumn)
        End Function
        
        Public Sub SetNogyoKazeiMiseiCNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiMiseiCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' None of 4A, 4B or 4C has an Is...Null helper; only these three setters exist for the 4
        ''' group.
        ''' </summary>
        Public Sub SetNogyoKazei4ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei4AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei4BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei4BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei4CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei4CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei5ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei5AColumn)
        End Function
        
        Public Sub SetNogyoKazei5ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei5AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei6ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei6AColumn)
        End Function
        
        Public Sub SetNogyoKazei6ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei6AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' 7A has a setter only, while its neighbours 5A and 6A have both helpers.
        ''' </summary>
        Public Sub SetNogyoKazei7ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei7AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei8ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei8AColumn)
        End Function
        
        Public Sub SetNogyoKazei8ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei8AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei8BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei8BColumn)
        End Function
        
        Public Sub SetNogyoKazei8BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei8BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei8CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei8CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei9ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei9AColumn)
        End Function
        
        Public Sub SetNogyoKazei9ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei9AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei9BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei9BColumn)
        End Function
        
        Public Sub SetNogyoKazei9BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei9BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei9CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei9CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei10ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei10AColumn)
        End Function
        
        Public Sub SetNogyoKazei10ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei10AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei10BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei10BColumn)
        End Function
        
        Public Sub SetNogyoKazei10BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei10BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei10CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei10CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei11ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei11AColumn)
        End Function
        
        Public Sub SetNogyoKazei11ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei11AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei11BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei11BColumn)
        End Function
        
        Public Sub SetNogyoKazei11BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei11BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei11CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei11CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei12ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei12AColumn)
        End Function
        
        Public Sub SetNogyoKazei12ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei12AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei12BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei12BColumn)
        End Function
        
        Public Sub SetNogyoKazei12BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei12BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei12CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei12CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei13ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei13AColumn)
        End Function
        
        Public Sub SetNogyoKazei13ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei13AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' From 8 to 31, every C column that has a null helper here has only the setter.
        ''' </summary>
        Public Sub SetNogyoKazei13CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei13CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei14ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei14AColumn)
        End Function
        
        Public Sub SetNogyoKazei14ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei14AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei14CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei14CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei15ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei15AColumn)
        End Function
        
        Public Sub SetNogyoKazei15ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei15AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei15CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei15CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei16ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei16AColumn)
        End Function
        
        Public Sub SetNogyoKazei16ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei16AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei16CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei16CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei17ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei17AColumn)
        End Function
        
        Public Sub SetNogyoKazei17ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei17AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei17BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei17BColumn)
        End Function
        
        Public Sub SetNogyoKazei17BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei17BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei17CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei17CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei18ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei18AColumn)
        End Function
        
        Public Sub SetNogyoKazei18ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei18AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei18CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei18CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei19ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei19AColumn)
        End Function
        
        Public Sub SetNogyoKazei19ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei19AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' 19B, 20B, 23B and 26B have setters only, while the matching A columns have both helpers.
        ''' </summary>
        Public Sub SetNogyoKazei19BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei19BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei20ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei20AColumn)
        End Function
        
        Public Sub SetNogyoKazei20ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei20AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei20BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei20BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei21ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei21AColumn)
        End Function
        
        Public Sub SetNogyoKazei21ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei21AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei21BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei21BColumn)
        End Function
        
        Public Sub SetNogyoKazei21BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei21BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei21CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei21CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei22ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei22AColumn)
        End Function
        
        Public Sub SetNogyoKazei22ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei22AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei22BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei22BColumn)
        End Function
        
        Public Sub SetNogyoKazei22BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei22BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei22CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei22CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei23ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei23AColumn)
        End Function
        
        Public Sub SetNogyoKazei23ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei23AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei23BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei23BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei24ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei24AColumn)
        End Function
        
        Public Sub SetNogyoKazei24ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei24AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei24BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei24BColumn)
        End Function
        
        Public Sub SetNogyoKazei24BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei24BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei24CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei24CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei25ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei25AColumn)
        End Function
        
        Public Sub SetNogyoKazei25ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei25AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei25BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei25BColumn)
        End Function
        
        Public Sub SetNogyoKazei25BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei25BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei25CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei25CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei26ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei26AColumn)
        End Function
        
        Public Sub SetNogyoKazei26ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei26AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei26BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei26BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Group 27 has helpers for 27A, 27B and 27C but none for Name27. Name28 and Name29 are
        ''' treated the same way below.
        ''' </summary>
        Public Function IsNogyoKazei27ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei27AColumn)
        End Function
        
        Public Sub SetNogyoKazei27ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei27AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei27BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei27BColumn)
        End Function
        
        Public Sub SetNogyoKazei27BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei27BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei27CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei27CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei28ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei28AColumn)
        End Function
        
        Public Sub SetNogyoKazei28ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei28AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei28BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei28BColumn)
        End Function
        
        Public Sub SetNogyoKazei28BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei28BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei28CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei28CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei29ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei29AColumn)
        End Function
        
        Public Sub SetNogyoKazei29ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei29AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei29BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei29BColumn)
        End Function
        
        Public Sub SetNogyoKazei29BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei29BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei29CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei29CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei30ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei30AColumn)
        End Function
        
        Public Sub SetNogyoKazei30ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei30AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei30BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei30BColumn)
        End Function
        
        Public Sub SetNogyoKazei30BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei30BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei30CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei30CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' 31A, 31B and 31C all have setters only. Of the three, only 31C also has the raw and
        ''' typed properties shown above.
        ''' </summary>
        Public Sub SetNogyoKazei31ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei31AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei31BNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei31BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei31CNull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei31CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' 32A to 34A have both helpers, while 35A and 36A below have setters only.
        ''' </summary>
        Public Function IsNogyoKazei32ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei32AColumn)
        End Function
        
        Public Sub SetNogyoKazei32ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei32AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei33ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei33AColumn)
        End Function
        
        Public Sub SetNogyoKazei33ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei33AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei34ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272NogyoKazei.NogyoKazei34AColumn)
        End Function
        
        Public Sub SetNogyoKazei34ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei34AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei35ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei35AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' After this call, NNogyoKazei36A returns DBNull itself. NogyoKazei36A returns whatever
        ''' NDec produces for DBNull, so the two properties no longer agree on the raw value.
        ''' </summary>
        Public Sub SetNogyoKazei36ANull()
            Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei36AColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event argument whose row and action are fixed at construction and exposed read-only, so one
    ''' instance can be passed safely to every subscriber of an event.
    ''' </summary>
    Public Class T_ShzV272NogyoKazeiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzV272NogyoKazeiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments as given, with no check. Row is Nothing if the raiser passes
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzV272NogyoKazeiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the typed row the event concerns, so handlers read its columns without casting
        ''' from DataRow.
        ''' </summary>
        Public ReadOnly Property Row() As T_ShzV272NogyoKazeiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' A DataRowAction such as Add, Change, Delete, Commit or Rollback, telling the handler
        ''' which operation on the row raised the event.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
