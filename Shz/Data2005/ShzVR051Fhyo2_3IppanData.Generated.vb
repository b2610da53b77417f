Option Strict Off
Option Explicit On

'''<summary>
'''ShzVR051Fhyo2_3IppanData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class ShzVR051Fhyo2_3IppanData
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, so the constant and the runtime
    ''' dataset name agree; if either one is renamed, the other has to be renamed with it.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzVR051Fhyo2_3IppanData"
    
    ''' <summary>
    ''' Cached reference to the dataset's only table. InitClass sets it when the schema is built,
    ''' and InitVars sets it again afterwards. It can become Nothing if the table named
    ''' T_ShzVR051Fhyo2_3Ippan is removed from Tables.
    ''' </summary>
    Private tableT_ShzVR051Fhyo2_3Ippan As T_ShzVR051Fhyo2_3IppanDataTable
    
    ''' <summary>
    ''' Builds the schema inside BeginInit/EndInit and only then subscribes to collection changes.
    ''' Because of this order, the Tables.Add inside InitClass happens before any handler is
    ''' attached; SchemaChanged would ignore an Add in any case.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' A single delegate instance serves both Tables and Relations, so removing either a table
        ' or a relation sends control into the same SchemaChanged path.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field without looking the table up by name. After a schema removal, it
    ''' gives whatever InitVars last found, which can be Nothing.
    ''' </summary>
    Public ReadOnly Property T_ShzVR051Fhyo2_3Ippan() As T_ShzVR051Fhyo2_3IppanDataTable
        Get
            Return Me.tableT_ShzVR051Fhyo2_3Ippan
        End Get
    End Property
    
    ''' <summary>
    ''' Runs the same BeginInit/InitClass/EndInit sequence as the public constructor, but does not
    ''' wire the SchemaChanged handlers. A dataset built through this path therefore does not rebind
    ''' its table field when tables or relations are removed later.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Relies on the base Clone producing an instance of this derived type, so the CType succeeds.
    ''' The cloned schema contains its own table, and InitVars points the clone's field at that
    ''' table instead of leaving it on the original's table.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzVR051Fhyo2_3IppanData = CType(MyBase.Clone,ShzVR051Fhyo2_3IppanData)
        cln.InitVars
        ' SchemaSerializationMode is copied explicitly so the clone serializes its schema the same
        ' way the source dataset does.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Shorthand for the full rebind: looks up the table again and also lets the table run its own
    ''' InitVars.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Finds the table by its literal name. If no table has that name, the CType of Nothing stores
    ''' Nothing and the guarded call is skipped without error. If a table with that name exists but
    ''' is not the typed table class, the CType throws InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_ShzVR051Fhyo2_3Ippan = CType(MyBase.Tables("T_ShzVR051Fhyo2_3Ippan"),T_ShzVR051Fhyo2_3IppanDataTable)
        ' Passing False only refreshes the dataset-level field and leaves the table's own state
        ' alone. Passing True also cascades into the table when one is present.
        If (initTable = true) Then
            If (Not (Me.tableT_ShzVR051Fhyo2_3Ippan) Is Nothing) Then
                Me.tableT_ShzVR051Fhyo2_3Ippan.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the whole schema in one place: the dataset name, an empty prefix, constraint
    ''' enforcement, full-schema serialization and the single typed table. The public constructor
    ''' and InitializeDerivedDataSet both call it between BeginInit and EndInit.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzVR051Fhyo2_3IppanData"
        Me.Prefix = ""
        ' With constraints enforced, any constraint defined on the table is checked as soon as
        ' rows are added or edited, rather than being deferred.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized output carry the complete schema alongside the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' A new typed table is created on every call. That table's parameterless constructor sets
        ' its name to T_ShzVR051Fhyo2_3Ippan, which is exactly the name InitVars later searches
        ' for.
        Me.tableT_ShzVR051Fhyo2_3Ippan = New T_ShzVR051Fhyo2_3IppanDataTable()
        MyBase.Tables.Add(Me.tableT_ShzVR051Fhyo2_3Ippan)
        ' Set after the table has been added, so a table that has not set its own CaseSensitive
        ' follows the dataset's value. Comparisons of string values in the table are therefore
        ' case-sensitive.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Reacts only to CollectionChangeAction.Remove and ignores Add and Refresh. After a table or
    ''' relation is removed, InitVars looks the table up by name again; for example, removing
    ''' T_ShzVR051Fhyo2_3Ippan leaves the field and the T_ShzVR051Fhyo2_3Ippan property returning
    ''' Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Common signature for the four row events declared on the table. The handler receives the
    ''' sender together with the typed row and the DataRowAction bundled in
    ''' T_ShzVR051Fhyo2_3IppanRowChangeEvent.
    ''' </summary>
    Public Delegate Sub T_ShzVR051Fhyo2_3IppanRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzVR051Fhyo2_3IppanRowChangeEvent)
    
    Partial Public Class T_ShzVR051Fhyo2_3IppanDataTable
        ''' <summary>
        ''' TableName is assigned before InitClass runs. The name must stay T_ShzVR051Fhyo2_3Ippan,
        ''' because the dataset's InitVars finds the table only by that literal.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzVR051Fhyo2_3Ippan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a typed table that takes its table-level settings from an existing untyped table;
        ''' columns and rows are not copied here. The table passed in must belong to a DataSet,
        ''' because table.DataSet is dereferenced in each comparison.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its own dataset. When they match, the new table keeps its defaults and follows
            ' whichever dataset it later joins, instead of pinning a value explicitly.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString form, which is the culture name. Two
            ' CultureInfo objects with the same name therefore count as equal and nothing is
            ' copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because neither one has a
            ' dataset-level counterpart to inherit from.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each Column property returns a stored DataColumn field directly, with no lookup by name,
        ''' so it returns whatever the field was last assigned. Callers can use these references to
        ''' index rows or build expressions without hard-coding column names.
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
        ''' The numbered accessors follow a fixed scheme: a number, then a letter suffix A, B or C,
        ''' and sometimes a Kbn companion column. Not every number has every variant. For example, 1
        ''' has A, AKbn, B, BKbn and C; 2 through 7 have only C; 13 has B and C; and 14 has B, BKbn
        ''' and C.
        ''' </summary>
        Public ReadOnly Property Fhyo2_3Kingaku1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku1A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku1AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku1AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku1B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku1BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku1BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku1C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku2C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku3C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku4C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku5C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku6CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku6C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku7CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku7C
            End Get
        End Property
        
        ''' <summary>
        ''' KazeiUriageRate and its Kbn companion are the only rate-named pair here, and they stand
        ''' outside the numbered Fhyo2_3Kingaku series.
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
        
        Public ReadOnly Property Fhyo2_3Kingaku9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku9A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku9AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku9AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku9B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku9BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku9BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku9C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku10A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku10AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku10AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku10BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku10B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku10BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku10BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku10C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku11A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku11AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku11AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku11B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku11BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku11BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku11C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku12A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku12AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku12AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku12B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku12BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku12BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku12C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku13B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku13C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku14B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku14BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku14BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku14C
            End Get
        End Property
        
        ''' <summary>
        ''' From 15 through 25, each number has plain A, B and C columns with no Kbn companions. Kbn
        ''' columns appear again at 26 and 27.
        ''' </summary>
        Public ReadOnly Property Fhyo2_3Kingaku15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku15A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku15B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku15C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku16AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku16A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku16BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku16B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku16CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku16C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku17AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku17A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku17BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku17B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku17CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku17C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku18AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku18A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku18BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku18B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku18CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku18C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku19AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku19A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku19BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku19B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku19CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku19C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku20AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku20A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku20BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku20B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku20CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku20C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku21AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku21A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku21BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku21B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku21CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku21C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku22AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku22A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku22BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku22B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku22CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku22C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku23AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku23A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku23BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku23B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku23CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku23C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku24AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku24A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku24BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku24B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku24CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku24C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku25AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku25A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku25BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku25B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku25CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku25C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku26AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku26A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku26AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku26AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku26BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku26B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku26BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku26BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku26CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku26C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku27AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku27A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku27AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku27AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku27BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku27B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku27BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku27BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku27CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku27C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku28AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku28A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku28BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku28B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_3Kingaku28CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3Kingaku28C
            End Get
        End Property
        
        ''' <summary>
        ''' The last Fhyo2_3-prefixed accessor, and the only one in that prefix without a number or
        ''' A/B/C suffix.
        ''' </summary>
        Public ReadOnly Property Fhyo2_3MenzeiUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_3MenzeiUriage
            End Get
        End Property
        
        ''' <summary>
        ''' RowVersion, LastUpdateUserID and LastUpdateTime are the final three accessors and sit
        ''' outside the Fhyo2_3 naming scheme.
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
        ''' Equals Rows.Count, so it includes rows whose RowState is Deleted until AcceptChanges
        ''' removes them. For example, a table with 3 rows and one Delete not yet accepted still
        ''' reports 3.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so the typed table can be indexed directly with table(0). An index
        ''' outside 0 to Count-1 makes the Rows indexer throw. A row that is not a
        ''' T_ShzVR051Fhyo2_3IppanRow makes the CType throw InvalidCastException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzVR051Fhyo2_3IppanRow
            Get
                Return CType(Me.Rows(index),T_ShzVR051Fhyo2_3IppanRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The Changing/Changed and Deleting/Deleted pairs all use the same handler type, so one
        ''' method can serve all four events by checking e.Action.
        ''' </summary>
        Public Event T_ShzVR051Fhyo2_3IppanRowChanging As T_ShzVR051Fhyo2_3IppanRowChangeEventHandler
        
        Public Event T_ShzVR051Fhyo2_3IppanRowChanged As T_ShzVR051Fhyo2_3IppanRowChangeEventHandler
        
        Public Event T_ShzVR051Fhyo2_3IppanRowDeleting As T_ShzVR051Fhyo2_3IppanRowChangeEventHandler
        
        Public Event T_ShzVR051Fhyo2_3IppanRowDeleted As T_ShzVR051Fhyo2_3IppanRowChangeEventHandler
        
        ''' <summary>
        ''' Adds through the standard DataRowCollection.Add. The row must not already belong to a
        ''' table, or an ArgumentException is thrown. Because the dataset enforces constraints, any
        ''' constraint on this table is checked at the moment of the add.
        ''' </summary>
        Public Overloads Sub AddT_ShzVR051Fhyo2_3IppanRow(ByVal row As T_ShzVR051Fhyo2_3IppanRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    
    ''' <summary>
    ''' Immutable event payload: the row and the action are fixed when the object is constructed and
    ''' are only exposed through read-only properties.
    ''' </summary>
    Public Class T_ShzVR051Fhyo2_3IppanRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzVR051Fhyo2_3IppanRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the references as given, without validation; a handler can receive Nothing as Row
        ''' if Nothing was passed in.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzVR051Fhyo2_3IppanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The same typed row instance passed to the constructor, so edits a handler makes through
        ''' it affect the table's live row.
        ''' </summary>
        Public ReadOnly Property Row() As T_ShzVR051Fhyo2_3IppanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Carries the DataRowAction supplied when the event object was built, such as Add, Change
        ''' or Delete. Handlers can use it to tell which kind of change is being reported.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
