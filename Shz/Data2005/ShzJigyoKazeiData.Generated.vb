Option Strict Off
Option Explicit On

'''<summary>
'''ShzJigyoKazeiData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class ShzJigyoKazeiData
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, so code that identifies this set
    ''' by the constant agrees with the name the set carries at run time.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzJigyoKazeiData"
    
    ''' <summary>
    ''' Cached reference to the set's single table. InitClass creates it and InitVars reads it back
    ''' from Tables by name, so it becomes Nothing whenever no table named T_ShzJigyoKazei is
    ''' present.
    ''' </summary>
    Private tableT_ShzJigyoKazei As T_ShzJigyoKazeiDataTable
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, then attaches SchemaChanged to both the
    ''' Tables and Relations collections. The handler is attached after InitClass, so adding the
    ''' table inside InitClass never reaches it; the handler only reacts to removals anyway.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field instead of looking up Tables on each call. It stays correct only as
    ''' long as InitVars runs after the table collection changes, and SchemaChanged and Clone make
    ''' sure it does.
    ''' </summary>
    Public ReadOnly Property T_ShzJigyoKazei() As T_ShzJigyoKazeiDataTable
        Get
            Return Me.tableT_ShzJigyoKazei
        End Get
    End Property
    
    ''' <summary>
    ''' Repeats the constructor's schema setup for this base-class hook, again between BeginInit and
    ''' EndInit. Unlike the constructor, it attaches no SchemaChanged handler, so a set built this
    ''' way does not refresh its cached table field when a table or relation is removed.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' After the base Clone copies the schema into a new ShzJigyoKazeiData, InitVars rebinds the
    ''' copy's cached field to the table the copy actually holds, so its T_ShzJigyoKazei property
    ''' reads the copy's table. SchemaSerializationMode is then copied across explicitly, so the
    ''' clone serializes its schema the same way as the source.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzJigyoKazeiData = CType(MyBase.Clone,ShzJigyoKazeiData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Parameterless form used by Clone and SchemaChanged. It always asks the table to refresh its
    ''' own cached columns as well as rebinding the data set's field.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name. If a plain DataTable of that name is present, the CType cast
    ''' raises InvalidCastException. A missing table leaves the field Nothing, and the inner check
    ''' then skips the column refresh. Passing False rebinds only the data set's field and leaves
    ''' the table's cached columns as they are.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_ShzJigyoKazei = CType(MyBase.Tables("T_ShzJigyoKazei"),T_ShzJigyoKazeiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ShzJigyoKazei) Is Nothing) Then
                Me.tableT_ShzJigyoKazei.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' EnforceConstraints True makes constraint violations raise as rows change, and IncludeSchema
    ''' makes the schema travel with serialized data. The table is created and added before
    ''' CaseSensitive is set to True.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzJigyoKazeiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_ShzJigyoKazei = New T_ShzJigyoKazeiDataTable()
        MyBase.Tables.Add(Me.tableT_ShzJigyoKazei)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Only Remove actions matter. After any table or relation is removed, InitVars re-reads the
    ''' cached field so it does not keep pointing at a detached table. For example, removing
    ''' T_ShzJigyoKazei from Tables makes the typed property return Nothing from then on.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_ShzJigyoKazeiDataTable
        ''' <summary>
        ''' Gives the table its fixed name first, then builds its columns between BeginInit and
        ''' EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzJigyoKazei"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table. CaseSensitive, Locale and Namespace are copied
        ''' only where they differ from that table's data set, so matching values are simply left
        ''' unset here. The source must belong to a data set, because table.DataSet is dereferenced
        ''' without a check and a detached table would raise NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, ja-JP against en-US
            ' differ and the table's locale is copied, while two culture objects both named ja-JP
            ' count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the data set's
            ' values are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each column accessor from here on returns a cached DataColumn field rather than
        ''' searching Columns. After InitVars runs, the field is Nothing if no column of that name
        ''' exists, so code that indexes rows through these accessors should not assume a
        ''' non-Nothing column after schema edits.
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
        
        ''' <summary>
        ''' Numbered columns come in A, B and C variants, but not every number has all three. For
        ''' example, 2 has only A, 10 has A and C, and 15 has A and B, so a maintainer adding code
        ''' that loops over numbers and suffixes must check which accessors exist.
        ''' </summary>
        Public ReadOnly Property JigyoKazei1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei1A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei1B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei1C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei2A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei3A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei3B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei3C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei4A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei5A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei6A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei7A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei8A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei8B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei8C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei9A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei9B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei9C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei10A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei10C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei11A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei11B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei11C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei12A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei12B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei12C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei13A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei13B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei13C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei14A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei14B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei14C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei15A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei15B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei16AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei16A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei16CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei16C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei17AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei17A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei17CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei17C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei18AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei18A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei18BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei18B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei19AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei19A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei19BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei19B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei19CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei19C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei20AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei20A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei20BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei20B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei20CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei20C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei21AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei21A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei21BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei21B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei21CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei21C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei22AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei22A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei22BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei22B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei23AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei23A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei23BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei23B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei23CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei23C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei24AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei24A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei24BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei24B
            End Get
        End Property
        
        ''' <summary>
        ''' From 25 through 30 each number also has a Name column alongside its A, B and C columns.
        ''' Numbers below 25 and 31 to 33 have no Name column.
        ''' </summary>
        Public ReadOnly Property JigyoKazeiName25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName25
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei25AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei25A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei25BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei25B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei25CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei25C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazeiName26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName26
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei26AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei26A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei26BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei26B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei26CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei26C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazeiName27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName27
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei27AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei27A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei27BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei27B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei27CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei27C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazeiName28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName28
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei28AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei28A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei28BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei28B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei28CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei28C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazeiName29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName29
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei29AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei29A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei29BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei29B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei29CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei29C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazeiName30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName30
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei30AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei30A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei30BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei30B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei30CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei30C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei31AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei31BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei31CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei32AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei32BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei32CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32C
            End Get
        End Property
        
        ''' <summary>
        ''' Number 33 has only an A column, which closes the numbered series. The row-tracking
        ''' columns RowVersion, LastUpdateUserID and LastUpdateTime follow.
        ''' </summary>
        Public ReadOnly Property JigyoKazei33AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei33A
            End Get
        End Property
        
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
        ''' Same as Rows.Count, so it includes rows that are marked Deleted until their changes are
        ''' accepted. Code that wants only live rows must check RowState itself.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional typed access. An index outside 0 to Count − 1 raises from the Rows
        ''' collection. The CType cast raises InvalidCastException if the row at that position is
        ''' not a T_ShzJigyoKazeiRow. For example, with 3 rows, Item(2) returns the last row and
        ''' Item(3) throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzJigyoKazeiRow
            Get
                Return CType(Me.Rows(index),T_ShzJigyoKazeiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row-change notifications, declared with T_ShzJigyoKazeiRowChangeEventHandler so
        ''' that handlers of that delegate type can subscribe to them.
        ''' </summary>
        Public Event T_ShzJigyoKazeiRowChanging As T_ShzJigyoKazeiRowChangeEventHandler
        
        Public Event T_ShzJigyoKazeiRowChanged As T_ShzJigyoKazeiRowChangeEventHandler
        
        Public Event T_ShzJigyoKazeiRowDeleting As T_ShzJigyoKazeiRowChangeEventHandler
        
        Public Event T_ShzJigyoKazeiRowDeleted As T_ShzJigyoKazeiRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that has already been created. Rows.Add rejects a row that already belongs to
        ''' a table, so pass a newly created, detached row. Any constraint the table carries is
        ''' checked here, because the data set enforces constraints.
        ''' </summary>
        Public Overloads Sub AddT_ShzJigyoKazeiRow(ByVal row As T_ShzJigyoKazeiRow)
            Me.Rows.Add(row)
        End Sub
    End Class
End Class
