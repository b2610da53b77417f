Option Strict Off
Option Explicit On

'''<summary>
'''ShzV272Fhyo1IppanData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class ShzV272Fhyo1IppanData
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, so callers can name this data set
    ''' kind as a compile-time constant without building an instance. If one of the two strings
    ''' changes, change the other to match.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzV272Fhyo1IppanData"
    
    ''' <summary>
    ''' Cached reference to the one typed table in this data set. InitClass fills it at construction
    ''' time, and InitVars re-reads it from the Tables collection after Clone or after a removal.
    ''' The T_ShzV272Fhyo1Ippan property returns this field as it is, so a stale or empty value here
    ''' is what callers see.
    ''' </summary>
    Private tableT_ShzV272Fhyo1Ippan As T_ShzV272Fhyo1IppanDataTable
    
    ''' <summary>
    ''' Builds the schema first and then attaches the change handlers. Because of this order, the
    ''' Tables.Add inside InitClass happens before any handler is listening.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema setup in InitClass, using the data set's
        ' ISupportInitialize pair, so initialization-time work is deferred until EndInit.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both the table and relation collections. SchemaChanged acts only on
        ' removals, so additions and refreshes in either collection leave the cached table field
        ' untouched.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field without looking anything up. After the table is removed from
    ''' Tables, SchemaChanged re-runs InitVars, which finds no table of that name, and this property
    ''' then returns Nothing.
    ''' </summary>
    Public ReadOnly Property T_ShzV272Fhyo1Ippan() As T_ShzV272Fhyo1IppanDataTable
        Get
            Return Me.tableT_ShzV272Fhyo1Ippan
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the same schema as the public constructor through InitClass. Unlike that
    ''' constructor, it attaches no CollectionChanged handlers, so a data set set up through this
    ''' override does not re-run InitVars when a table or relation is removed.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Produces a structural copy whose typed property points at the copy's own table rather than
    ''' at the table of the data set being cloned.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast relies on DataSet.Clone producing an instance of the same runtime class as Me.
        ' If the result were a plain DataSet, the cast would throw InvalidCastException.
        Dim cln As ShzV272Fhyo1IppanData = CType(MyBase.Clone,ShzV272Fhyo1IppanData)
        ' Re-reads the table field from the clone's own Tables collection by name, so that
        ' cln.T_ShzV272Fhyo1Ippan returns the table owned by cln.
        cln.InitVars
        ' Copied explicitly so the clone serializes its schema the same way as the source does,
        ' for example IncludeSchema as set in InitClass.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Refreshes both the data set's cached table and, through InitVars(true), the table's own
    ''' InitVars. SchemaChanged and Clone both use this form.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' With initTable False, only the data set's table field is refreshed and the table's InitVars
    ''' is not called.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by the fixed name "T_ShzV272Fhyo1Ippan". If no table has that name,
        ' the name indexer returns Nothing and the field becomes Nothing. If a table of that name
        ' exists but is not a T_ShzV272Fhyo1IppanDataTable, CType throws InvalidCastException.
        Me.tableT_ShzV272Fhyo1Ippan = CType(MyBase.Tables("T_ShzV272Fhyo1Ippan"),T_ShzV272Fhyo1IppanDataTable)
        If (initTable = true) Then
            ' The null check keeps the call from failing once the table has been removed. For
            ' example, after Tables.Remove the field is Nothing and the table's InitVars is
            ' skipped.
            If (Not (Me.tableT_ShzV272Fhyo1Ippan) Is Nothing) Then
                Me.tableT_ShzV272Fhyo1Ippan.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets up the data set's own settings and creates the single typed table. The constructor and
    ''' InitializeDerivedDataSet both call it, each inside BeginInit and EndInit.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzV272Fhyo1IppanData"
        Me.Prefix = ""
        ' With EnforceConstraints True, constraint checks run on every change rather than being
        ' suspended.
        Me.EnforceConstraints = true
        ' IncludeSchema means the schema travels with the serialized data set. Clone copies this
        ' value to its result.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Creates the table through its public constructor, which names it "T_ShzV272Fhyo1Ippan".
        ' That is the name InitVars later uses to find it again.
        Me.tableT_ShzV272Fhyo1Ippan = New T_ShzV272Fhyo1IppanDataTable()
        MyBase.Tables.Add(Me.tableT_ShzV272Fhyo1Ippan)
        ' This is set after the table has joined the collection. The copy constructor of the table
        ' takes a table's CaseSensitive only when it differs from its data set's value.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Keeps the cached table field in step with the Tables collection when something is removed.
    ''' For example, removing the table makes InitVars store Nothing. Removing a relation also
    ''' re-runs InitVars, which then finds the same table again.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Signature shared by the four row events on T_ShzV272Fhyo1IppanDataTable. The argument
    ''' carries the typed row together with the DataRowAction.
    ''' </summary>
    Public Delegate Sub T_ShzV272Fhyo1IppanRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzV272Fhyo1IppanRowChangeEvent)
    
    Partial Public Class T_ShzV272Fhyo1IppanDataTable
        ''' <summary>
        ''' TableName is assigned before InitClass, so the table already has its final name while
        ''' its schema is being built.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzV272Fhyo1Ippan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing DataTable but no columns or rows.
        ''' Precondition: table.DataSet must not be Nothing, because each of the three comparisons
        ''' below reads a setting from it.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its data set. Settings the source merely inherited from its data set therefore
            ' stay unset here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The Locale values are compared by their ToString names, so two CultureInfo objects
            ' for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison, whether or not they
            ' match the data set.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached DataColumn. The row properties read ColumnName
        ''' from these objects, so they stay in step if a column's name is changed.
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
        ''' Some amount columns have a matching Kbn column, such as 1A with 1AKbn. In these
        ''' accessors, no D column and none of 5_1A to 5_1D or 6 to 10 has a Kbn partner.
        ''' </summary>
        Public ReadOnly Property Fhyo1Kingaku1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1_1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1_1A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1_1AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1_1AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1_1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1_1B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1_1BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1_1BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1_1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1_1C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1_1CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1_1CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1_1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1_1D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1_2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1_2C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1_2CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1_2CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1_2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1_2D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku2A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku2AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku2AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku2B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku2BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku2BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku2C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku2CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku2CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku2D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku3A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku3AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku3AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku3B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku3BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku3BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku3C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku3CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku3CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku3D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku4A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku4AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku4AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku4B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku4BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku4BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku4C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku4CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku4CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku4D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5_1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5_1A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5_1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5_1B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5_1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5_1C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5_1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5_1D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5_2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5_2C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5_2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5_2D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku6A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku6B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku6CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku6C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku6DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku6D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku7A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku7BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku7B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku7CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku7C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku7DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku7D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku8A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku8B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku8C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku8D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku9A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku9B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku9C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku9D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku10D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku11B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku11BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku11BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku11C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku11CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku11CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku11DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku11D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku12B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku12BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku12BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku12C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku12CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku12CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku12DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku12D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku13DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku13D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku14B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku14C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku14DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku14D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku15B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku15C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku15DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku15D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku16DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku16D
            End Get
        End Property
        
        ''' <summary>
        ''' Exposed as a column here. The row class reads this column as a Byte array and throws
        ''' StrongTypingException when it holds DBNull.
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
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts the result to the typed row. An index outside 0 to
        ''' Count - 1 makes the Rows indexer throw. A stored row that is not a
        ''' T_ShzV272Fhyo1IppanRow makes the cast throw InvalidCastException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzV272Fhyo1IppanRow
            Get
                Return CType(Me.Rows(index),T_ShzV272Fhyo1IppanRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events use the delegate declared above. Their argument pairs the affected typed
        ''' row with the DataRowAction.
        ''' </summary>
        Public Event T_ShzV272Fhyo1IppanRowChanging As T_ShzV272Fhyo1IppanRowChangeEventHandler
        
        Public Event T_ShzV272Fhyo1IppanRowChanged As T_ShzV272Fhyo1IppanRowChangeEventHandler
        
        Public Event T_ShzV272Fhyo1IppanRowDeleting As T_ShzV272Fhyo1IppanRowChangeEventHandler
        
        Public Event T_ShzV272Fhyo1IppanRowDeleted As T_ShzV272Fhyo1IppanRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an already created row. DataRowCollection.Add rejects a row that already belongs to
        ''' a table, including this one.
        ''' </summary>
        Public Overloads Sub AddT_ShzV272Fhyo1IppanRow(ByVal row As T_ShzV272Fhyo1IppanRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class T_ShzV272Fhyo1IppanRow
        ''' <summary>
        ''' The N-prefixed properties give raw access: the getter returns the stored object
        ''' unchanged, DBNull.Value included, and the setter stores any object. To store a null
        ''' amount, assign DBNull.Value here, because the Decimal property cannot express it.
        ''' </summary>
        Public Property NFhyo1Kingaku15B() As Object
            Get
                ' The column is found by its ColumnName string on every access, read from the
                ' table's column property rather than written out as a literal.
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku15BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter passes the raw cell, which may be DBNull.Value, to NDec and returns its
        ''' Decimal result, so reading does not go through a direct cast. The setter stores the
        ''' Decimal boxed, so a value written through it is never DBNull.
        ''' </summary>
        Public Property Fhyo1Kingaku15B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku15BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same raw pattern as NFhyo1Kingaku15B, for column Fhyo1Kingaku15C.
        ''' </summary>
        Public Property NFhyo1Kingaku15C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku15CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same NDec read and boxed Decimal write as Fhyo1Kingaku15B, for column
        ''' Fhyo1Kingaku15C.
        ''' </summary>
        Public Property Fhyo1Kingaku15C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku15CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the raw access for Fhyo1Kingaku15D. Assign DBNull.Value here to clear the cell.
        ''' </summary>
        Public Property NFhyo1Kingaku15D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku15DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku15DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter goes through NDec like the other Decimal amounts, so it does not throw on
        ''' DBNull the way RowVersion does.
        ''' </summary>
        Public Property Fhyo1Kingaku15D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku15DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku15DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the raw access for Fhyo1Kingaku16D. SetFhyo1Kingaku16DNull below writes the same
        ''' DBNull.Value through the column-object indexer.
        ''' </summary>
        Public Property NFhyo1Kingaku16D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku16DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the Decimal pattern through NDec for Fhyo1Kingaku16D.
        ''' </summary>
        Public Property Fhyo1Kingaku16D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku16DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Use this to test the row version for DBNull before reading RowVersion, because that
        ''' getter throws on DBNull.
        ''' </summary>
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the amount properties, this reads by a direct cast to Byte() rather than through
        ''' a helper.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' If the cell holds DBNull.Value, this cast throws InvalidCastException, which
                    ' the Catch below converts.
                    Return CType(Me(Me.tableT_ShzV272Fhyo1Ippan.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    ' Rethrows as StrongTypingException with a message saying the RowVersion
                    ' column in T_ShzV272Fhyo1Ippan holds DBNull. The original
                    ' InvalidCastException is kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gives raw access to the last-update user, DBNull.Value included.
        ''' </summary>
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter passes the raw cell through NStr and returns its String result instead of
        ''' casting directly. The setter stores the given String as it is.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272Fhyo1Ippan.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check this for DBNull.Value before reading LastUpdateTime, which throws on DBNull.
        ''' </summary>
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type and cannot return Nothing. For that reason, a DBNull cell is
        ''' reported by an exception rather than by a special return value.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzV272Fhyo1Ippan.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    ' This is the same conversion as in RowVersion: InvalidCastException from the
                    ' Date cast becomes StrongTypingException, with the cast failure kept as the
                    ' inner exception.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Clears the cell by writing Convert.DBNull, which is DBNull.Value. The indexer used here
        ''' takes the DataColumn object rather than its name. After the call, NFhyo1Kingaku1A-style
        ''' raw reads return DBNull.Value.
        ''' </summary>
        Public Sub SetFhyo1Kingaku1ANull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This clears Fhyo1Kingaku1B to DBNull.Value through the column-object indexer, as
        ''' SetFhyo1Kingaku1ANull does for 1A.
        ''' </summary>
        Public Sub SetFhyo1Kingaku1BNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo1Kingaku1CNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo1Kingaku1DNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This clears the 1_1A amount cell. The matching Kbn column is left as it is, since only
        ''' the one column is written.
        ''' </summary>
        Public Sub SetFhyo1Kingaku1_1ANull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo1Kingaku1_1BNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo1Kingaku1_1CNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo1Kingaku1_1DNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This clears 1_2C. Its Kbn partner, Fhyo1Kingaku1_2CKbn, keeps whatever value it had.
        ''' </summary>
        Public Sub SetFhyo1Kingaku1_2CNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo1Kingaku1_2DNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_2DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This clears 5A. Like every Set...Null method, it changes only the named column and no
        ''' companion Kbn or D column.
        ''' </summary>
        Public Sub SetFhyo1Kingaku5ANull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo1Kingaku5BNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo1Kingaku5CNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo1Kingaku5DNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This clears 5_1A, which has no Kbn partner among the column accessors.
        ''' </summary>
        Public Sub SetFhyo1Kingaku5_1ANull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo1Kingaku5_1BNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo1Kingaku5_1CNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo1Kingaku5_1DNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_1DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This clears 5_2C to DBNull.Value. A later Decimal read of this column returns whatever
        ''' NDec gives for DBNull.
        ''' </summary>
        Public Sub SetFhyo1Kingaku5_2CNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo1Kingaku5_2DNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku5_2DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This clears the single-letter-suffix column 10D, which is the only 10 column the table
        ''' exposes.
        ''' </summary>
        Public Sub SetFhyo1Kingaku10DNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku10DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This writes the same DBNull.Value that assigning DBNull.Value to NFhyo1Kingaku16D would
        ''' store.
        ''' </summary>
        Public Sub SetFhyo1Kingaku16DNull()
            Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku16DColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event argument for the four table events. It pairs the affected typed row with the
    ''' DataRowAction that describes the change.
    ''' </summary>
    Public Class T_ShzV272Fhyo1IppanRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' This field is assigned only in the constructor, so the row an instance reports never
        ''' changes after creation.
        ''' </summary>
        Private eventRow As T_ShzV272Fhyo1IppanRow
        
        ''' <summary>
        ''' Like the row, the action is fixed at construction, for example DataRowAction.Delete for
        ''' a deleting notification.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values as given, with no checks. A row of Nothing is accepted and later
        ''' returned by Row as Nothing.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzV272Fhyo1IppanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row passed to the constructor, the same object and not a copy.
        ''' </summary>
        Public ReadOnly Property Row() As T_ShzV272Fhyo1IppanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction passed to the constructor without changing it.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
