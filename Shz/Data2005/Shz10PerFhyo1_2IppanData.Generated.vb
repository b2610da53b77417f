Option Strict Off
Option Explicit On

'''<summary>
'''Shz10PerFhyo1_2IppanData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz10PerFhyo1_2IppanData
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, so code can identify this dataset
    ''' type by a string without creating an instance. If one of the two is renamed, rename the
    ''' other to keep them in step.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz10PerFhyo1_2IppanData"
    
    ''' <summary>
    ''' The one cached reference to the typed table. InitClass sets it, and InitVars sets it again
    ''' after Clone or after a Remove on Tables or Relations. It is looked up by name each time, so
    ''' it becomes Nothing once no table named T_Shz10PerFhyo1_2Ippan is left in Tables.
    ''' </summary>
    Private tableT_Shz10PerFhyo1_2Ippan As T_Shz10PerFhyo1_2IppanDataTable
    
    ''' <summary>
    ''' BeginInit and EndInit wrap InitClass, so the base DataSet treats building the schema as one
    ''' initialization. The change handlers are attached only after InitClass. As a result, adding
    ''' the table during setup never reaches SchemaChanged; it would ignore an Add anyway.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' A single delegate is shared by Tables and Relations. Removing either a table or a
        ' relation sends control to SchemaChanged, which re-reads the cached table field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field, not a fresh lookup. After the table is removed from Tables and
    ''' SchemaChanged has run, this returns Nothing, so callers that can face schema edits should
    ''' check for it.
    ''' </summary>
    Public ReadOnly Property T_Shz10PerFhyo1_2Ippan() As T_Shz10PerFhyo1_2IppanDataTable
        Get
            Return Me.tableT_Shz10PerFhyo1_2Ippan
        End Get
    End Property
    
    ''' <summary>
    ''' The base DataSet calls this override to set up a derived typed dataset. It builds the same
    ''' schema as the public constructor, but it does not attach the SchemaChanged handlers, so
    ''' later removals on such an instance do not refresh the cached field.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone copies the schema without rows. The result is cast back to this type so the
        ' typed members can be fixed up on the copy.
        Dim cln As Shz10PerFhyo1_2IppanData = CType(MyBase.Clone,Shz10PerFhyo1_2IppanData)
        ' Points the copy's cached table field, and the table's own fields, at the tables inside
        ' the copy's Tables collection. The typed property then returns the copy's table instead
        ' of depending on what the base copy left in the field.
        cln.InitVars
        ' Copied explicitly so that a mode the caller changed on the original carries over to the
        ' copy. InitClass would otherwise give it IncludeSchema.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Shorthand used by Clone and SchemaChanged. It always refreshes both the dataset's table
    ''' field and the table's own variables.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads the table by its exact name from Tables. When initTable is False, only the
    ''' dataset-level field is refreshed and the table's InitVars is skipped.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The name lookup on Tables returns Nothing when no table has this name, and CType of
        ' Nothing stays Nothing. A table of another type stored under this name would make the
        ' cast throw InvalidCastException.
        Me.tableT_Shz10PerFhyo1_2Ippan = CType(MyBase.Tables("T_Shz10PerFhyo1_2Ippan"),T_Shz10PerFhyo1_2IppanDataTable)
        If (initTable = true) Then
            ' Guards against a removed table. Without it, calling InitVars on Nothing would throw
            ' NullReferenceException.
            If (Not (Me.tableT_Shz10PerFhyo1_2Ippan) Is Nothing) Then
                Me.tableT_Shz10PerFhyo1_2Ippan.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the schema in a fixed order. Dataset-wide settings come first, then the typed table
    ''' is created and added to Tables, and CaseSensitive is set last. A table that has not set its
    ''' own CaseSensitive follows the dataset's value, so string comparisons in the added table are
    ''' case-sensitive.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "Shz10PerFhyo1_2IppanData"
        Me.Prefix = ""
        ' With constraints enforced, adding or changing rows that break a unique or foreign-key
        ' constraint throws ConstraintException at once, instead of the error being deferred.
        Me.EnforceConstraints = true
        ' Serializing this dataset writes the schema together with the data. Clone copies whatever
        ' mode is current at the time.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_Shz10PerFhyo1_2Ippan = New T_Shz10PerFhyo1_2IppanDataTable()
        MyBase.Tables.Add(Me.tableT_Shz10PerFhyo1_2Ippan)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Reacts only to Remove actions, because Add and Refresh leave the existing table in place.
    ''' For example, after Tables.Remove("T_Shz10PerFhyo1_2Ippan") this runs InitVars, the lookup
    ''' finds nothing, and the T_Shz10PerFhyo1_2Ippan property then returns Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' The single handler signature for all four typed row events below. The event argument carries
    ''' the typed row and the DataRowAction.
    ''' </summary>
    Public Delegate Sub T_Shz10PerFhyo1_2IppanRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz10PerFhyo1_2IppanRowChangeEvent)
    
    Partial Public Class T_Shz10PerFhyo1_2IppanDataTable
        ''' <summary>
        ''' Sets TableName before InitClass and wraps InitClass in BeginInit and EndInit, so the
        ''' columns are built as one initialization under the fixed name that the dataset's InitVars
        ''' looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz10PerFhyo1_2Ippan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes only table-level settings from an existing untyped table; no columns or rows are
        ''' copied. table.DataSet must not be Nothing, because every comparison below reads it, and
        ''' a table without a dataset throws NullReferenceException here.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its dataset. A value that the source merely inherited therefore stays inherited
            ' here, rather than being pinned as an explicit setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString culture name. For example, a table with ja-JP
            ' inside a dataset with ja-JP counts as equal, so Locale is not set.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison, because they are not
            ' inherited from the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the DataColumn field of this table, for use as a row
        ''' indexer key in place of a column name. The Kingaku columns come in numbered groups with
        ''' A, B, C and X suffixes, some with a matching Kbn column. Groups 1, 1_1, 2, 3, 4 and 5
        ''' have all seven. Group 1_2 has C, CKbn and X. Groups 5_1 and 6 to 9 have A, B, C and X.
        ''' Group 5_2 has C and X. Groups 11 and 12 have B, BKbn, C, CKbn and X, and groups 13 to 15
        ''' have B, C and X. The numbering skips 10.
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
        
        Public ReadOnly Property Fhyo1_2Kingaku1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku1AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku1BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku1CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku1XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1X
            End Get
        End Property
        
        ''' <summary>
        ''' The 1_1 group repeats the full A, B, C and X pattern of group 1, with a Kbn column
        ''' beside each of A, B and C.
        ''' </summary>
        Public ReadOnly Property Fhyo1_2Kingaku1_1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1_1A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku1_1AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1_1AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku1_1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1_1B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku1_1BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1_1BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku1_1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1_1C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku1_1CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1_1CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku1_1XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1_1X
            End Get
        End Property
        
        ''' <summary>
        ''' The 1_2 group starts at C; it has no A or B column, only C, its Kbn and X.
        ''' </summary>
        Public ReadOnly Property Fhyo1_2Kingaku1_2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1_2C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku1_2CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1_2CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku1_2XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku1_2X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku2A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku2AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku2AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku2B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku2BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku2BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku2C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku2CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku2CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku2XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku2X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku3A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku3AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku3AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku3B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku3BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku3BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku3C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku3CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku3CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku3XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku3X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku4A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku4AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku4AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku4B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku4BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku4BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku4C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku4CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku4CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku4XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku4X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku5A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku5AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku5AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku5B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku5BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku5BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku5C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku5CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku5CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku5XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku5X
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike group 5, the 5_1 group has no Kbn column for any suffix.
        ''' </summary>
        Public ReadOnly Property Fhyo1_2Kingaku5_1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku5_1A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku5_1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku5_1B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku5_1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku5_1C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku5_1XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku5_1X
            End Get
        End Property
        
        ''' <summary>
        ''' The 5_2 group has only C and X; there is no Kbn column and no A or B.
        ''' </summary>
        Public ReadOnly Property Fhyo1_2Kingaku5_2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku5_2C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku5_2XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku5_2X
            End Get
        End Property
        
        ''' <summary>
        ''' Groups 6 through 9 each have A, B, C and X with no Kbn columns, so nothing in these
        ''' groups can be paired with a Kbn value.
        ''' </summary>
        Public ReadOnly Property Fhyo1_2Kingaku6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku6A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku6B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku6CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku6C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku6XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku6X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku7A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku7BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku7B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku7CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku7C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku7XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku7X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku8A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku8B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku8C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku8XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku8X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku9A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku9B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku9C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku9XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku9X
            End Get
        End Property
        
        ''' <summary>
        ''' Groups 11 and 12 start at B; there is no A column, and Kbn columns exist only for B and
        ''' C.
        ''' </summary>
        Public ReadOnly Property Fhyo1_2Kingaku11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku11B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku11BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku11BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku11C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku11CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku11CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku11XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku11X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku12B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku12BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku12BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku12C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku12CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku12CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku12XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku12X
            End Get
        End Property
        
        ''' <summary>
        ''' Groups 13 through 15 have B, C and X only, with no A and no Kbn columns.
        ''' SetFhyo1_2Kingaku13BNull and SetFhyo1_2Kingaku13CNull on the row class write to two of
        ''' these columns.
        ''' </summary>
        Public ReadOnly Property Fhyo1_2Kingaku13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku13B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku13C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku13XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku13X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku14B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku14C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku14XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku14X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku15B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku15C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1_2Kingaku15XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1_2Kingaku15X
            End Get
        End Property
        
        ''' <summary>
        ''' The three columns after the Kingaku groups are exposed in the same way as the others,
        ''' through their DataColumn fields.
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
        ''' committed. For example, after loading three rows and deleting one, Count stays at 3
        ''' until AcceptChanges removes it. An Added row that is deleted leaves the collection at
        ''' once.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based, and a value outside 0 to Count-1 throws from the Rows indexer.
        ''' The cast to the typed row holds for rows this table created; a row of any other type
        ''' would throw InvalidCastException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz10PerFhyo1_2IppanRow
            Get
                Return CType(Me.Rows(index),T_Shz10PerFhyo1_2IppanRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row event with the same name pattern as the DataTable row events. All four events
        ''' here share the delegate declared on the dataset class.
        ''' </summary>
        Public Event T_Shz10PerFhyo1_2IppanRowChanging As T_Shz10PerFhyo1_2IppanRowChangeEventHandler
        
        Public Event T_Shz10PerFhyo1_2IppanRowChanged As T_Shz10PerFhyo1_2IppanRowChangeEventHandler
        
        Public Event T_Shz10PerFhyo1_2IppanRowDeleting As T_Shz10PerFhyo1_2IppanRowChangeEventHandler
        
        Public Event T_Shz10PerFhyo1_2IppanRowDeleted As T_Shz10PerFhyo1_2IppanRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that the caller has already built. Rows.Add throws ArgumentException when the
        ''' row belongs to another table or is already in this one. Because the dataset enforces
        ''' constraints, a row that breaks a constraint throws ConstraintException and is not added.
        ''' </summary>
        Public Overloads Sub AddT_Shz10PerFhyo1_2IppanRow(ByVal row As T_Shz10PerFhyo1_2IppanRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class T_Shz10PerFhyo1_2IppanRow
        Public Sub SetFhyo1_2Kingaku13BNull()
            ' Stores DBNull.Value, the same object as Convert.DBNull, in the 13B column, using the
            ' row's cached table reference to reach the column. If that column disallows nulls,
            ' the assignment throws NoNullAllowedException.
            Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku13BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo1_2Kingaku13CNull()
            ' Same as the 13B setter, but for the 13C column. Calling it on a row that is already
            ' null leaves the value unchanged.
            Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku13CColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event argument for the typed row events. The row and the action are fixed when the object is
    ''' built and are exposed only through read-only properties, so handlers cannot swap them.
    ''' </summary>
    Public Class T_Shz10PerFhyo1_2IppanRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_Shz10PerFhyo1_2IppanRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values without checking them, so Row can be Nothing if a caller passes
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal row As T_Shz10PerFhyo1_2IppanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As T_Shz10PerFhyo1_2IppanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction given at construction, such as Add, Change or Delete, so one
        ''' handler can tell which kind of change raised the event.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
