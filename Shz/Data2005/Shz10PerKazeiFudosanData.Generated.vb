Option Strict Off
Option Explicit On

'''<summary>
'''Shz10PerKazeiFudosanData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz10PerKazeiFudosanData
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName. Code can therefore identify this
    ''' set by a constant instead of reading a live instance. If the set is renamed, the two strings
    ''' must be changed together.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz10PerKazeiFudosanData"
    
    ''' <summary>
    ''' Cached reference to the one table this set owns. InitClass assigns it when the schema is
    ''' built, and InitVars reassigns it by looking the table up by name. It becomes Nothing once no
    ''' table of that name is left in Tables.
    ''' </summary>
    Private tableT_Shz10PerKazeiFudosan As T_Shz10PerKazeiFudosanDataTable
    
    ''' <summary>
    ''' Builds the schema inside a BeginInit/EndInit pair, then hooks the collection-change handler.
    ''' The handler is attached only after InitClass has added the table, so that first Add never
    ''' reaches SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both the Tables and the Relations collections. Removing an
        ' item from either one runs the same refresh of the cached table field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' Closes the initialization bracket opened above. Schema steps added to this constructor
        ' belong before this call so they stay inside that bracket.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than searching Tables, so the name lookup is paid only in
    ''' InitClass and InitVars. After the table is removed from Tables, SchemaChanged refreshes the
    ''' field and this property returns Nothing. Callers working on a set whose tables may change
    ''' should test for that.
    ''' </summary>
    Public ReadOnly Property T_Shz10PerKazeiFudosan() As T_Shz10PerKazeiFudosanDataTable
        Get
            Return Me.tableT_Shz10PerKazeiFudosan
        End Get
    End Property
    
    ''' <summary>
    ''' Overridable DataSet hook that rebuilds the same schema as the public constructor, in the
    ''' same BeginInit, InitClass, EndInit order. Unlike the constructor, this method itself
    ''' attaches no SchemaChanged handler to Tables or Relations.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Clone copies structure without rows, as DataSet.Clone does, and the cast relies on the base
    ''' method returning an instance of this typed class. InitVars then binds the clone's cached
    ''' field to the table found in the clone's own Tables collection. The clone's
    ''' T_Shz10PerKazeiFudosan property therefore returns that table.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Shz10PerKazeiFudosanData = CType(MyBase.Clone,Shz10PerKazeiFudosanData)
        cln.InitVars
        ' SchemaSerializationMode is copied explicitly so the clone serializes with the same
        ' schema mode as its source. That is IncludeSchema unless a caller has changed it.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Shorthand used by Clone and SchemaChanged. Passing True means the table's own InitVars also
    ''' runs whenever the table is found.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads the table by its fixed name "T_Shz10PerKazeiFudosan" instead of trusting the cached
    ''' field. With initTable False, only the set-level field is refreshed and the table's InitVars
    ''' is skipped.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The name lookup yields Nothing when no table of that name is in the collection, and
        ' CType passes Nothing through, so the field is cleared in that case. If a table with that
        ' name exists but is not a T_Shz10PerKazeiFudosanDataTable, the cast throws
        ' InvalidCastException.
        Me.tableT_Shz10PerKazeiFudosan = CType(MyBase.Tables("T_Shz10PerKazeiFudosan"),T_Shz10PerKazeiFudosanDataTable)
        If (initTable = true) Then
            ' Guards the call below so that a set whose table has been removed, leaving the field
            ' Nothing, does not throw a NullReferenceException here.
            If (Not (Me.tableT_Shz10PerKazeiFudosan) Is Nothing) Then
                Me.tableT_Shz10PerKazeiFudosan.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the whole schema in one place, used by both the constructor and
    ''' InitializeDerivedDataSet: names, constraint checking, serialization mode, the single typed
    ''' table and case rules. The table must be created and added here because the cached field and
    ''' the T_Shz10PerKazeiFudosan property depend on it.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "Shz10PerKazeiFudosanData"
        ' An empty prefix means the set's XML is written without a namespace prefix on its
        ' elements.
        Me.Prefix = ""
        ' With constraint checking on, a change that breaks a constraint in the set raises an
        ' exception when it is made, instead of being accepted and checked later.
        Me.EnforceConstraints = true
        ' IncludeSchema makes the serialized form of the set carry its schema alongside the data,
        ' and Clone carries this setting over to copies.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The typed table is created first and then added, so the field and the Tables collection
        ' hold the same instance. The table's constructor sets the name that InitVars later looks
        ' up.
        Me.tableT_Shz10PerKazeiFudosan = New T_Shz10PerKazeiFudosanDataTable()
        MyBase.Tables.Add(Me.tableT_Shz10PerKazeiFudosan)
        ' String comparisons in the set are case sensitive, e.g. "abc" and "ABC" count as
        ' different values in sorting, filtering and unique checks.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Receives change notifications from both Tables and Relations. Only Remove actions trigger a
    ''' refresh of the cached field; Add and Refresh notifications are ignored here.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' Example: Tables.Remove on the typed table raises a Remove action, and InitVars
            ' searches by name and finds nothing. The field is set to Nothing, so the
            ' T_Shz10PerKazeiFudosan property stops returning the removed table. Removing a
            ' relation runs the same search even though the table is still present, which simply
            ' rebinds the same table.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Signature shared by the table's four row events. Handlers receive the sender and a
    ''' T_Shz10PerKazeiFudosanRowChangeEvent that pairs the typed row with its DataRowAction.
    ''' </summary>
    Public Delegate Sub T_Shz10PerKazeiFudosanRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz10PerKazeiFudosanRowChangeEvent)
    
    Partial Public Class T_Shz10PerKazeiFudosanDataTable
        ''' <summary>
        ''' Each column of the typed table is held in its own private field and exposed through a
        ''' matching read-only Column property. The fields stay Nothing until assigned, and the
        ''' properties return them as they stand.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1E As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2E As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2F As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' FudosanKazeiName3 sits before the 3A to 3F fields in the same way FudosanKazeiName12
        ''' sits before the 12 group. These are the only two Name fields among the FudosanKazei
        ''' columns.
        ''' </summary>
        Private columnFudosanKazeiName3 As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3E As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4E As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5E As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5F As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Groups 6, 8 and 9 have only A and B fields, while group 7 has A, C, D, E and F with no
        ''' B. Code that loops over letter suffixes must not assume every group has all six letters.
        ''' </summary>
        Private columnFudosanKazei6A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei6B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei7A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei7C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei7D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei7E As Global.System.Data.DataColumn
        
        Private columnFudosanKazei7F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei8A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei8B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei9A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei9B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10E As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11E As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11F As Global.System.Data.DataColumn
        
        Private columnFudosanKazeiName12 As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12E As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13E As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14E As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14F As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 15 holds only an A field, the last of the FudosanKazei columns.
        ''' </summary>
        Private columnFudosanKazei15A As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RowVersion, LastUpdateUserID and LastUpdateTime follow all FudosanKazei groups as the
        ''' final three column fields.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty typed table with the fixed name "T_Shz10PerKazeiFudosan", the same name
        ''' the set's InitVars searches for. Changing this string without changing that lookup would
        ''' leave the set's field Nothing after InitVars. TableName is assigned before BeginInit, so
        ''' the name is already in place when InitClass runs.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz10PerKazeiFudosan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from a plain DataTable that must already belong to a
        ''' DataSet. Otherwise reading table.DataSet for the comparisons below throws
        ''' NullReferenceException. Columns and rows are not copied here.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its set. When they match, this table leaves the setting unassigned and keeps
            ' inheriting it from the set it belongs to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names. For example, a table set to "en-US" inside a
            ' set using "ja-JP" differs, so the table's locale is copied; equal names skip the
            ' assignment.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, without comparing them against
            ' the set.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Returns the cached column object without a name lookup, so callers can pass it to the
        ''' row indexer or IsNull cheaply. It is Nothing while the field is unassigned.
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
        
        Public ReadOnly Property FudosanKazei1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei1A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei1B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei1C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei1D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei1E
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei1F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei2A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei2B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei2C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei2D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei2EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei2E
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei2FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei2F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazeiName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazeiName3
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei3A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei3B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei3C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei3D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei3EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei3E
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei3FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei3F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei4A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei4B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei4C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei4D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei4EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei4E
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei4FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei4F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei5A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei5B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei5C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei5DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei5D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei5EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei5E
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei5FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei5F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei6A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei6B
            End Get
        End Property
        
        ''' <summary>
        ''' Group 7 jumps from A to C, matching the fields, so there is no FudosanKazei7BColumn
        ''' property to call.
        ''' </summary>
        Public ReadOnly Property FudosanKazei7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei7A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei7CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei7C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei7DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei7D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei7EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei7E
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei7FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei7F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei8A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei8B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei9A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei9B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei10BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei10EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10E
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei10FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei11DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei11EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11E
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei11FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazeiName12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazeiName12
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei12DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei12EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12E
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei12FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei13DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei13EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13E
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei13FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei14DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei14EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14E
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei14FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei15A
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other column properties, this returns the field as stored. A row indexer given
        ''' Nothing here fails, so the column must be assigned before rows are read through it.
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
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted,
        ''' because DataRowCollection keeps them until AcceptChanges. It is not a count of visible
        ''' rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts the result to the typed row. An index below zero or
        ''' at or beyond Count throws IndexOutOfRangeException, e.g. Item(3) on a table holding 3
        ''' rows. Rows marked Deleted are still returned at their positions.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz10PerKazeiFudosanRow
            Get
                Return CType(Me.Rows(index),T_Shz10PerKazeiFudosanRow)
            End Get
        End Property
        
        ''' <summary>
        ''' All four events share the typed handler, so subscribers receive a
        ''' T_Shz10PerKazeiFudosanRow through e.Row without casting.
        ''' </summary>
        Public Event T_Shz10PerKazeiFudosanRowChanging As T_Shz10PerKazeiFudosanRowChangeEventHandler
        
        Public Event T_Shz10PerKazeiFudosanRowChanged As T_Shz10PerKazeiFudosanRowChangeEventHandler
        
        Public Event T_Shz10PerKazeiFudosanRowDeleting As T_Shz10PerKazeiFudosanRowChangeEventHandler
        
        Public Event T_Shz10PerKazeiFudosanRowDeleted As T_Shz10PerKazeiFudosanRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an already created row through Rows.Add. The row must be detached and created from
        ''' this table; otherwise Rows.Add throws ArgumentException, e.g. when a row from another
        ''' table is passed or the same row is added twice.
        ''' </summary>
        Public Overloads Sub AddT_Shz10PerKazeiFudosanRow(ByVal row As T_Shz10PerKazeiFudosanRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Copies structure without rows. Base DataTable.Clone builds the new object through
        ''' CreateInstance, which is why the cast to the typed class succeeds. The clone's own
        ''' InitVars then runs before it is returned.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz10PerKazeiFudosanDataTable = CType(MyBase.Clone,T_Shz10PerKazeiFudosanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations that need a blank table of this kind, such as Clone, produce a
        ''' T_Shz10PerKazeiFudosanDataTable rather than a plain DataTable. It uses the public
        ''' constructor, so the new table starts from the same setup.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz10PerKazeiFudosanDataTable()
        End Function
    End Class
    
    Partial Public Class T_Shz10PerKazeiFudosanRow
        ''' <summary>
        ''' Each Is...Null method asks DataRow.IsNull about one column, reached through the row's
        ''' reference to its typed table. It returns True only when the value is DBNull; a zero or
        ''' an empty string returns False.
        ''' </summary>
        Public Function IsFudosanKazei3ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3AColumn)
        End Function
        
        ''' <summary>
        ''' Each Set...Null method writes Convert.DBNull through the row indexer, so it is an
        ''' ordinary column write. A row already in the table changes state, e.g. Unchanged to
        ''' Modified. A column that disallows nulls throws NoNullAllowedException instead.
        ''' </summary>
        Public Sub SetFudosanKazei3ANull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with SetFudosanKazei3BNull below: after that writer runs, this test returns True
        ''' until a non-null value is written again.
        ''' </summary>
        Public Function IsFudosanKazei3BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3BColumn)
        End Function
        
        Public Sub SetFudosanKazei3BNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' To test 3C for null, call Me.IsNull with FudosanKazei3CColumn, the same call the
        ''' Is...Null methods above make.
        ''' </summary>
        Public Sub SetFudosanKazei3CNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei3DNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing 4A through 4E takes five separate calls, each an independent write. Wrapping
        ''' them in BeginEdit and EndEdit applies them as one edit of the row.
        ''' </summary>
        Public Sub SetFudosanKazei4ANull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei4BNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei4CNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei4DNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei4ENull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4EColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reads the same column that SetFudosanKazei5ANull clears, so the two together let callers
        ''' test and reset 5A without touching the column object.
        ''' </summary>
        Public Function IsFudosanKazei5ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5AColumn)
        End Function
        
        Public Sub SetFudosanKazei5ANull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei5BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5BColumn)
        End Function
        
        Public Sub SetFudosanKazei5BNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei5CNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei5DNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The 6A test and the 6A and 6B writers cover both columns of group 6.
        ''' </summary>
        Public Function IsFudosanKazei6ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei6AColumn)
        End Function
        
        Public Sub SetFudosanKazei6ANull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei6AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei6BNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei6BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei7ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7AColumn)
        End Function
        
        Public Sub SetFudosanKazei7ANull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei7CNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei7DNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like the other tests, this reads the row's current value, so a value cleared by
        ''' SetFudosanKazei8ANull reads as null at once, before any AcceptChanges.
        ''' </summary>
        Public Function IsFudosanKazei8ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei8AColumn)
        End Function
        
        Public Sub SetFudosanKazei8ANull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei8AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei8BNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei8BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei9ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei9AColumn)
        End Function
        
        Public Sub SetFudosanKazei9ANull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei9AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei9BNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei9BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: after SetFudosanKazei10ANull on a row that was Unchanged, IsFudosanKazei10ANull
        ''' returns True and RowState reads Modified. RejectChanges then restores the earlier value,
        ''' and AcceptChanges keeps the DBNull.
        ''' </summary>
        Public Function IsFudosanKazei10ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10AColumn)
        End Function
        
        Public Sub SetFudosanKazei10ANull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei10BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10BColumn)
        End Function
        
        Public Sub SetFudosanKazei10BNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei10CNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei10DNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Group 11 follows the same layout as group 10: tests and writers for A and B, writers
        ''' only for C and D.
        ''' </summary>
        Public Function IsFudosanKazei11ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11AColumn)
        End Function
        
        Public Sub SetFudosanKazei11ANull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei11BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11BColumn)
        End Function
        
        Public Sub SetFudosanKazei11BNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei11CNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei11DNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The 12A and 12B tests read the same way as the others. A column holding DBNull must be
        ''' checked here before its value is converted to a number.
        ''' </summary>
        Public Function IsFudosanKazei12ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12AColumn)
        End Function
        
        Public Sub SetFudosanKazei12ANull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei12BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12BColumn)
        End Function
        
        Public Sub SetFudosanKazei12BNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei12CNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei12DNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei13ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13AColumn)
        End Function
        
        Public Sub SetFudosanKazei13ANull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei13BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13BColumn)
        End Function
        
        Public Sub SetFudosanKazei13BNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei13CNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei13DNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The 14A to 14E writers reach their columns through the same table reference as every
        ''' other method in this row class.
        ''' </summary>
        Public Sub SetFudosanKazei14ANull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei14BNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei14CNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei14DNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei14ENull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14EColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The last writer covers the single group 15 column. Like the others, it needs the row's
        ''' reference to its typed table to be set, since the column is reached through that table.
        ''' </summary>
        Public Sub SetFudosanKazei15ANull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei15AColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Immutable pair of a typed row and a DataRowAction, handed to the table's row event handlers.
    ''' Both values are fixed at construction because the fields are private and exposed read-only.
    ''' </summary>
    Public Class T_Shz10PerKazeiFudosanRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Stored exactly as given: the constructor does not check for Nothing, so Row returns
        ''' Nothing if Nothing was passed.
        ''' </summary>
        Private eventRow As T_Shz10PerKazeiFudosanRow
        
        ''' <summary>
        ''' Holds the DataRowAction chosen by whoever constructs the argument, e.g.
        ''' DataRowAction.Change for an edit or DataRowAction.Delete for a deletion.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As T_Shz10PerKazeiFudosanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row object that was passed in, not a copy, so changes a handler makes
        ''' through it land on the table's row.
        ''' </summary>
        Public ReadOnly Property Row() As T_Shz10PerKazeiFudosanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
