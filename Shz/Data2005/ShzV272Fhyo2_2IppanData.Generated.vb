Option Strict Off
Option Explicit On

'''<summary>
'''ShzV272Fhyo2_2IppanData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class ShzV272Fhyo2_2IppanData
    Public Const TypeDataSetId As String = "ShzV272Fhyo2_2IppanData"
    
    Private tableT_ShzV272Fhyo2_2Ippan As T_ShzV272Fhyo2_2IppanDataTable
    
    ''' <summary>
    ''' Builds the schema first and only then attaches the collection handlers, so adding the table
    ''' inside InitClass never reaches SchemaChanged. SchemaChanged ignores additions in any case,
    ''' so the order matters only for what happens on removal.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema build, so the DataSet treats the name settings,
        ' the table creation and the table's addition to Tables as a single initialisation.
        Me.BeginInit
        Me.InitClass
        ' A single handler instance serves both the Tables and the Relations collections.
        ' SchemaChanged looks only at the action, not at the sender, so a removal from either
        ' collection triggers the same refresh.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking the table up by name on each call. After the
    ''' table is removed, SchemaChanged runs InitVars, the lookup finds nothing, and this property
    ''' then returns Nothing.
    ''' </summary>
    Public ReadOnly Property T_ShzV272Fhyo2_2Ippan() As T_ShzV272Fhyo2_2IppanDataTable
        Get
            Return Me.tableT_ShzV272Fhyo2_2Ippan
        End Get
    End Property
    
    ''' <summary>
    ''' Runs the same schema build as New, inside its own BeginInit and EndInit pair. Unlike New, it
    ''' attaches no handlers to the Tables or Relations collections.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies structure but not rows. The clone's cached table field is then
    ''' refreshed from the clone's own Tables collection by InitVars, so the clone's
    ''' T_ShzV272Fhyo2_2Ippan property returns the table that belongs to the clone and never one
    ''' owned by this instance. SchemaSerializationMode is copied explicitly, so the clone
    ''' serializes its schema the same way this instance does.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzV272Fhyo2_2IppanData = CType(MyBase.Clone,ShzV272Fhyo2_2IppanData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Shorthand for InitVars(True), so the table's own InitVars also runs. Clone and SchemaChanged
    ''' both reach the refresh through this overload.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads the table field from MyBase.Tables by the name "T_ShzV272Fhyo2_2Ippan". When
    ''' initTable is True, it also runs the table's own InitVars. The name looked up here must match
    ''' the TableName set in the table's parameterless constructor, or the field ends up Nothing.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' DataTableCollection's string indexer returns Nothing when no table has that name, and
        ' CType of Nothing is Nothing, so a missing table leaves the field empty without an error.
        ' If a table with that name exists but is not a T_ShzV272Fhyo2_2IppanDataTable, CType
        ' throws InvalidCastException.
        Me.tableT_ShzV272Fhyo2_2Ippan = CType(MyBase.Tables("T_ShzV272Fhyo2_2Ippan"),T_ShzV272Fhyo2_2IppanDataTable)
        If (initTable = true) Then
            ' Guards the nested call: after the table has been removed, the field is Nothing and
            ' calling InitVars on it would throw NullReferenceException.
            If (Not (Me.tableT_ShzV272Fhyo2_2Ippan) Is Nothing) Then
                Me.tableT_ShzV272Fhyo2_2Ippan.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets up the whole schema: the dataset name, an empty prefix, constraint enforcement, schema
    ''' serialization, and the one typed table. New and InitializeDerivedDataSet both call it
    ''' between BeginInit and EndInit.
    ''' </summary>
    Private Sub InitClass()
        ' Equal to the TypeDataSetId constant, so the two strings must be changed together if
        ' either is renamed.
        Me.DataSetName = "ShzV272Fhyo2_2IppanData"
        Me.Prefix = ""
        ' With EnforceConstraints on, any constraint the tables carry is checked on every row
        ' change, and a violation throws ConstraintException instead of being stored.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized copies of this dataset carry the table definition along
        ' with the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The new table's constructor names it "T_ShzV272Fhyo2_2Ippan", the same name InitVars
        ' later looks up. The field and the Tables entry therefore refer to one and the same
        ' object.
        Me.tableT_ShzV272Fhyo2_2Ippan = New T_ShzV272Fhyo2_2IppanDataTable()
        MyBase.Tables.Add(Me.tableT_ShzV272Fhyo2_2Ippan)
        ' CaseSensitive is set at the dataset level after the table has been added. The copy
        ' constructor of the table treats the dataset's value as the default and only copies a
        ' table-level value that differs from it.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Reacts only to CollectionChangeAction.Remove; Add and Refresh are ignored. For example,
    ''' Tables.Remove("T_ShzV272Fhyo2_2Ippan") raises Remove, InitVars finds no table under that
    ''' name, and the cached field becomes Nothing. The same refresh runs when a relation is
    ''' removed, and in that case it finds the table again unchanged.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Typed handler used by the four row events of the table, so subscribers receive the row as
    ''' T_ShzV272Fhyo2_2IppanRow instead of a plain DataRow.
    ''' </summary>
    Public Delegate Sub T_ShzV272Fhyo2_2IppanRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzV272Fhyo2_2IppanRowChangeEvent)
    
    Partial Public Class T_ShzV272Fhyo2_2IppanDataTable
        ''' <summary>
        ''' Sets TableName before BeginInit and InitClass. This is the name the dataset's InitVars
        ''' looks up, so the two strings must stay identical.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzV272Fhyo2_2Ippan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a table that copies only settings from an existing DataTable: no columns and no
        ''' rows are copied here. The source table must belong to a DataSet, because table.DataSet
        ''' is dereferenced for each comparison and a Nothing DataSet would throw
        ''' NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source table overrides its dataset's value.
            ' When the values match, the new table keeps following whatever dataset it joins
            ' instead of being fixed to the old value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which yields the culture name. For example, a
            ' table set to "ja-JP" in a dataset set to "en-US" gets "ja-JP" copied, while two
            ' "ja-JP" values leave the new table following its own dataset.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when the source table differs
            ' from its dataset.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the dataset's values
            ' are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each Column property hands out the DataColumn object itself, so callers can index rows
        ''' by column object instead of by a name string that the compiler cannot check.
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
        
        Public ReadOnly Property Fhyo2_2Kingaku1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku1AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku1BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku1CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku2D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku3D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku4D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku5DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku5D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku6DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku6D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku7DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku7D
            End Get
        End Property
        
        ''' <summary>
        ''' KazeiUriageRate is not part of the Fhyo2_2Kingaku numbering and has its own Kbn partner
        ''' column.
        ''' </summary>
        Public ReadOnly Property KazeiUriageRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageRate
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageRateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageRateKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku8A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku8AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku8AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku8B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku8BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku8BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku8C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku8CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku8CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku8D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku11C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku11CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku11CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku11DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku11D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku12A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku12B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku12C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku12DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku12D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku13A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku13B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku13C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku13DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku13D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku14A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku14B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku14C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku14DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku14D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku15A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku15B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku15C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku15DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku15D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku16AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku16A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku16BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku16B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku16CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku16C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku16DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku16D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku17AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku17A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku17BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku17B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku17CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku17C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku17DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku17D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku18AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku18A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku18BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku18B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku18CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku18C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku18DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku18D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku19AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku19A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku19BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku19B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku19CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku19C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku19DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku19D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku20AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku20A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku20BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku20B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku20CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku20C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku20DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku20D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku21AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku21A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku21BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku21B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku21CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku21C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku21DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku21D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku22AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku22A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku22AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku22AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku22BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku22B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku22BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku22BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku22CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku22C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku22CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku22CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku22DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku22D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku23AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku23A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku23AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku23AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku23BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku23B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku23BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku23BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku23CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku23C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku23CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku23CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku23DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku23D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku24AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku24A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku24BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku24B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku24CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku24C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku24DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku24D
            End Get
        End Property
        
        ''' <summary>
        ''' RowVersion, LastUpdateUserID and LastUpdateTime close the column list. Unlike the amount
        ''' columns, they have no numbered or lettered grouping.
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
        ''' Passes straight through to Rows.Count. Rows that are marked deleted but not yet accepted
        ''' are still counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the base row to the typed row. An index outside 0 to Count-1 throws
        ''' IndexOutOfRangeException from Rows, and a row that is not a T_ShzV272Fhyo2_2IppanRow
        ''' throws InvalidCastException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzV272Fhyo2_2IppanRow
            Get
                Return CType(Me.Rows(index),T_ShzV272Fhyo2_2IppanRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are the typed counterparts of the base DataTable's RowChanging,
        ''' RowChanged, RowDeleting and RowDeleted. Each carries a
        ''' T_ShzV272Fhyo2_2IppanRowChangeEvent.
        ''' </summary>
        Public Event T_ShzV272Fhyo2_2IppanRowChanging As T_ShzV272Fhyo2_2IppanRowChangeEventHandler
        
        Public Event T_ShzV272Fhyo2_2IppanRowChanged As T_ShzV272Fhyo2_2IppanRowChangeEventHandler
        
        Public Event T_ShzV272Fhyo2_2IppanRowDeleting As T_ShzV272Fhyo2_2IppanRowChangeEventHandler
        
        Public Event T_ShzV272Fhyo2_2IppanRowDeleted As T_ShzV272Fhyo2_2IppanRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was already built. Rows.Add throws ArgumentException if the row already
        ''' belongs to this or another table. Any constraint the table carries is checked at this
        ''' point, because the dataset enforces constraints.
        ''' </summary>
        Public Sub AddT_ShzV272Fhyo2_2IppanRow(ByVal row As T_ShzV272Fhyo2_2IppanRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class T_ShzV272Fhyo2_2IppanRow
        ''' <summary>
        ''' Writes DBNull through the row's indexer, so the usual column and row change events fire.
        ''' If the column disallows nulls, NoNullAllowedException is thrown. Inside a BeginEdit
        ''' block, the change stays pending until EndEdit.
        ''' </summary>
        Public Sub SetFhyo2_2Kingaku1CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku1CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The column object comes from the row's own table, so this works only for a row created
        ''' by, or attached to, a T_ShzV272Fhyo2_2IppanDataTable.
        ''' </summary>
        Public Sub SetFhyo2_2Kingaku1DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku1DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku2DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku2DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku3DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku3DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku5DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku5DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku6DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku6DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Nulls only the line-8 A amount. Its Kbn partner column keeps its value, so callers that
        ''' clear both must set the Kbn column separately.
        ''' </summary>
        Public Sub SetFhyo2_2Kingaku8ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku8BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku8CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku8DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku9ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku9BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku9CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku9DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku10CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku10CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku10DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku10DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku11CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku11CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku11DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku11DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku12ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku12BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku12CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku12DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku13ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku13BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku13CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku13DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku14ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku14BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku14CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku14DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku15ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku15BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku15CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku15DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku16ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku16BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku16CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku16DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku17ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku17BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku17CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku17DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku18ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku18BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku18CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku18DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku18DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku19ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku19BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku19CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku19DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku19DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku20ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku20BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku20CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku20DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku20DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku21ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku21BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku21CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku21DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku21DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku22ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku22BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku22CNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku22DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku22DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku23ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku23BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Among the line-23 amount columns, only A, B and D are given Set...Null methods here.
        ''' </summary>
        Public Sub SetFhyo2_2Kingaku23DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku23DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku24ANull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku24BNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Nulls the line-24 D amount. Each of these methods changes exactly one column per call,
        ''' so clearing a whole line takes one call per column.
        ''' </summary>
        Public Sub SetFhyo2_2Kingaku24DNull()
            Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku24DColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' An immutable pair of a typed row and the action performed on it, passed to handlers of the
    ''' table's four typed row events.
    ''' </summary>
    Public Class T_ShzV272Fhyo2_2IppanRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzV272Fhyo2_2IppanRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values as given, with no checks, so Row can be Nothing if a caller passes
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzV272Fhyo2_2IppanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As T_ShzV272Fhyo2_2IppanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction value, such as Add, Change or Delete, that tells a handler what
        ''' happened to Row.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
