Option Strict Off
Option Explicit On

'''<summary>
'''ShzNogyoKazeiData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class ShzNogyoKazeiData
    ''' <summary>
    ''' Constant holding the same text that InitClass assigns to DataSetName. As a Public Const it
    ''' can be read through the type name without creating an instance.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzNogyoKazeiData"
    
    ''' <summary>
    ''' Cached typed reference to the dataset's single table. InitClass sets it, and InitVars reads
    ''' it again from Tables by the name "T_ShzNogyoKazei", which keeps it in step after Clone or
    ''' after a schema removal.
    ''' </summary>
    Private tableT_ShzNogyoKazei As T_ShzNogyoKazeiDataTable
    
    ''' <summary>
    ''' Builds the schema inside BeginInit/EndInit so the DataSet treats it as one initialization
    ''' step. The SchemaChanged handler is attached only after InitClass has added the table, so
    ''' that Add never reaches SchemaChanged; later additions are ignored anyway, because only
    ''' removals are acted on.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance is shared by the Tables and Relations collections. Any add or
        ' remove in either collection reaches SchemaChanged, which then filters for Remove.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking the table up by name. If the table is removed
    ''' and SchemaChanged runs InitVars, this property returns Nothing from then on.
    ''' </summary>
    Public ReadOnly Property T_ShzNogyoKazei() As T_ShzNogyoKazeiDataTable
        Get
            Return Me.tableT_ShzNogyoKazei
        End Get
    End Property
    
    ''' <summary>
    ''' Runs the same InitClass as the public constructor but attaches no SchemaChanged handler. An
    ''' instance built through this path therefore does not refresh tableT_ShzNogyoKazei when a
    ''' table or relation is removed.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone builds a new ShzNogyoKazeiData with the same schema but no rows. The cached
    ''' field in that copy must then be pointed at the copy's own table, which is why InitVars runs
    ''' on cln and not on Me.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzNogyoKazeiData = CType(MyBase.Clone,ShzNogyoKazeiData)
        ' Re-reads the table from the clone's Tables collection and refreshes that table's column
        ' fields. Without this step the clone's T_ShzNogyoKazei property could return Nothing or a
        ' table that does not belong to the clone.
        cln.InitVars
        ' Copied explicitly so the clone uses the same schema serialization setting as this
        ' instance: IncludeSchema as set by InitClass, unless a caller has changed it since.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Shorthand for InitVars(True). It refreshes both the dataset-level table field and the
    ''' table's own column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' With initTable False only tableT_ShzNogyoKazei is re-read, and the table's InitVars is left
    ''' uncalled.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looking up a name that is not in Tables yields Nothing, and CType of Nothing stays
        ' Nothing, so a missing table leaves the field empty without an exception. A table with
        ' that name but of another type would make CType throw InvalidCastException.
        Me.tableT_ShzNogyoKazei = CType(MyBase.Tables("T_ShzNogyoKazei"),T_ShzNogyoKazeiDataTable)
        If (initTable = true) Then
            ' Guards the call into the table. After the table has been removed and SchemaChanged
            ' has rerun InitVars, the field is Nothing and the table-level refresh is skipped.
            If (Not (Me.tableT_ShzNogyoKazei) Is Nothing) Then
                Me.tableT_ShzNogyoKazei.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the whole schema for this dataset: its name and settings, plus the one
    ''' T_ShzNogyoKazei table. The public constructor and InitializeDerivedDataSet both call it, in
    ''' each case between BeginInit and EndInit.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzNogyoKazeiData"
        Me.Prefix = ""
        ' With EnforceConstraints True, a row change that breaks a constraint on the table throws
        ' at the moment it is made instead of being deferred.
        Me.EnforceConstraints = true
        ' IncludeSchema writes the schema together with the data when this dataset is serialized,
        ' so a receiver can rebuild the table's columns from the stream itself.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The field is assigned before Tables.Add, so the typed property already points at the
        ' instance that becomes the dataset's table.
        Me.tableT_ShzNogyoKazei = New T_ShzNogyoKazeiDataTable()
        MyBase.Tables.Add(Me.tableT_ShzNogyoKazei)
        ' CaseSensitive True makes string comparisons in Select, sorting, filtering and unique
        ' constraints treat "abc" and "ABC" as different values. Tables that do not set their own
        ' CaseSensitive inherit this value from the dataset.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Acts only on CollectionChangeAction.Remove; Add and Refresh are ignored. Removing any table
    ''' or relation reruns InitVars, so when the removed table is T_ShzNogyoKazei the cached field
    ''' becomes Nothing. Removing a relation only re-reads the same table.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_ShzNogyoKazeiDataTable
        ''' <summary>
        ''' Sets TableName before InitClass, so the table already has its final name while its
        ''' schema is being built inside the BeginInit/EndInit pair.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzNogyoKazei"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a typed table from an existing untyped DataTable, copying table-level settings
        ''' but no columns or rows. The source table must belong to a DataSet, because each
        ''' comparison below reads table.DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copies a setting only where it differs from the owning dataset, so settings that
            ' were merely inherited stay inherited. For example, a dataset with True and a table
            ' with False gives this table False. With True on both, nothing is set and the value
            ' still follows whatever dataset the table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, that is, by culture name. A table with
            ' "en-US" inside a dataset with "ja-JP" gets its own Locale; matching names leave
            ' Locale inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Same rule as above: an explicit Namespace is kept only when the source table's
            ' namespace differs from its dataset's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above that are copied only when they differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Returns the stored DataColumn object itself, not a value. It can be used as a key for
        ''' row access or in Select and sort expressions, and avoids looking the column up by name.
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
        ''' The NogyoKazei column getters follow a number-plus-suffix pattern (A, B, C), but not
        ''' every number has all three. This one, 1, has A, B and C, while for example 13 to 16 have
        ''' only A and C.
        ''' </summary>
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
        
        ''' <summary>
        ''' For number 2 the A and C suffixes are split into Kaji and Jigyo groups: Kaji has A and
        ''' C, and Jigyo has A, B and C.
        ''' </summary>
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
        ''' The Misei group has only a C column and no number.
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
        
        ''' <summary>
        ''' Numbers 5 to 7 each have only an A column, unlike 4 and 8, which have A, B and C.
        ''' </summary>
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
        
        ''' <summary>
        ''' Numbers 19 and 20 have A and B but no C column, the reverse of 13 to 16 and 18, which
        ''' have A and C.
        ''' </summary>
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
        ''' Numbers 27, 28 and 29 are the only ones with a NogyoKazeiName column, and it comes
        ''' before their A, B and C columns.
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
        
        ''' <summary>
        ''' From 32 to 36 each number has only an A column.
        ''' </summary>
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
        ''' Returns the stored RowVersion DataColumn object, in the same way as the getters above.
        ''' </summary>
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored LastUpdateUserID column object.
        ''' </summary>
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored LastUpdateTime column object.
        ''' </summary>
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        ''' <summary>
        ''' Delegates to Rows.Count. Rows marked Deleted but not yet accepted are still counted,
        ''' while detached rows that were never added are not.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(i) reads row i. The index must run from 0 to Count - 1, or
        ''' the Rows indexer throws. The CType raises InvalidCastException if the row at that
        ''' position is not a T_ShzNogyoKazeiRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzNogyoKazeiRow
            Get
                Return CType(Me.Rows(index),T_ShzNogyoKazeiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Four typed row events are declared, one each for changing, changed, deleting and
        ''' deleted. All of them share T_ShzNogyoKazeiRowChangeEventHandler, so subscribers can
        ''' handle the four stages with a single method signature.
        ''' </summary>
        Public Event T_ShzNogyoKazeiRowChanging As T_ShzNogyoKazeiRowChangeEventHandler
        
        Public Event T_ShzNogyoKazeiRowChanged As T_ShzNogyoKazeiRowChangeEventHandler
        
        Public Event T_ShzNogyoKazeiRowDeleting As T_ShzNogyoKazeiRowChangeEventHandler
        
        Public Event T_ShzNogyoKazeiRowDeleted As T_ShzNogyoKazeiRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an already created row to Rows. The add throws if the row already belongs to a
        ''' table. Because EnforceConstraints is True on the dataset, a row that breaks one of the
        ''' table's constraints is rejected here as well.
        ''' </summary>
        Public Overloads Sub AddT_ShzNogyoKazeiRow(ByVal row As T_ShzNogyoKazeiRow)
            Me.Rows.Add(row)
        End Sub
    End Class
End Class
