Option Strict Off
Option Explicit On

'''<summary>
'''ShzVR030Fhyo2_2IppanData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class ShzVR030Fhyo2_2IppanData
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, but the two are separate
    ''' literals, so changing one does not update the other. Code that compares this constant with
    ''' DataSetName must keep them equal by hand.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzVR030Fhyo2_2IppanData"
    
    ''' <summary>
    ''' Caches the typed table so that callers do not have to look it up by name in Tables on each
    ''' access. InitClass sets it when the schema is built. InitVars resets it from Tables after
    ''' Clone or after a schema removal, and it becomes Nothing once the table is no longer in
    ''' Tables.
    ''' </summary>
    Private tableT_ShzVR030Fhyo2_2Ippan As T_ShzVR030Fhyo2_2IppanDataTable
    
    ''' <summary>
    ''' Builds the schema inside a BeginInit/EndInit pair, so the table is created and added while
    ''' the DataSet is initializing. It wires the schema-change handler only after InitClass has
    ''' run.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler instance is shared by the Tables and Relations collections, so removing a
        ' relation re-reads the table reference just as removing a table does.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' The handler is attached after InitClass has added the table, so building the schema does
        ' not trigger it. SchemaChanged acts only on Remove in any case.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' Closes the initialization started by BeginInit. Any schema work added between the two
        ' calls is applied as one initialization.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than searching Tables, so the result reflects the last
    ''' InitClass or InitVars call. It is Nothing once the table has been removed and SchemaChanged
    ''' has re-run InitVars.
    ''' </summary>
    Public ReadOnly Property T_ShzVR030Fhyo2_2Ippan() As T_ShzVR030Fhyo2_2IppanDataTable
        Get
            Return Me.tableT_ShzVR030Fhyo2_2Ippan
        End Get
    End Property
    
    ''' <summary>
    ''' Override of the base DataSet hook for derived data sets. It rebuilds the same schema as the
    ''' constructor but does not attach the schema-change handlers, so an instance set up only
    ''' through this path will not refresh its table field on removals.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone copies the structure, so the clone's Tables already holds a table named
    ''' T_ShzVR030Fhyo2_2Ippan. The typed field still has to be pointed at it.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzVR030Fhyo2_2IppanData = CType(MyBase.Clone,ShzVR030Fhyo2_2IppanData)
        ' Re-binds the clone's typed field to the clone's own table by name. Without this step the
        ' clone's property could return a table that belongs to another DataSet.
        cln.InitVars
        ' Makes the clone use the same schema serialization mode as the source, whether that is
        ' IncludeSchema from InitClass or a value a caller set later.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Shorthand that both refreshes the typed field and passes the refresh on to the table.
    ''' SchemaChanged and Clone use this form.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by its fixed name and casts it. If no table has that name, the lookup
    ''' yields Nothing and the field becomes Nothing. If a table of that name exists but is not the
    ''' typed class, CType throws InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_ShzVR030Fhyo2_2Ippan = CType(MyBase.Tables("T_ShzVR030Fhyo2_2Ippan"),T_ShzVR030Fhyo2_2IppanDataTable)
        ' With initTable False only the DataSet-level field is refreshed, and the table's own
        ' InitVars is not called.
        If (initTable = true) Then
            ' Guards the nested call, so a DataSet whose table was removed does not fail with a
            ' null reference here.
            If (Not (Me.tableT_ShzVR030Fhyo2_2Ippan) Is Nothing) Then
                Me.tableT_ShzVR030Fhyo2_2Ippan.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the whole schema for this DataSet: its name, an empty prefix, constraint checking
    ''' on, the schema carried with serialized data, and a single typed table. The constructor and
    ''' InitializeDerivedDataSet both call it between BeginInit and EndInit.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzVR030Fhyo2_2IppanData"
        Me.Prefix = ""
        ' With constraints enforced, adds or edits that break a constraint on the table raise an
        ' exception at once instead of being deferred.
        Me.EnforceConstraints = true
        ' IncludeSchema writes the schema together with the data when the DataSet is serialized,
        ' so the receiver can rebuild the columns from the stream itself.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Creates the table through its parameterless constructor, which sets TableName to the
        ' name InitVars later looks up. If the two names diverge, InitVars will set the field to
        ' Nothing.
        Me.tableT_ShzVR030Fhyo2_2Ippan = New T_ShzVR030Fhyo2_2IppanDataTable()
        MyBase.Tables.Add(Me.tableT_ShzVR030Fhyo2_2Ippan)
        ' Set after the table is added, so the table follows this value as long as it has not set
        ' its own CaseSensitive. String comparisons in Select, sorting and unique constraints then
        ' treat, for example, "a" and "A" as different values.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Reacts only to removals. After Tables.Remove of this table, InitVars finds no table by that
    ''' name and sets the field to Nothing. Adds and refreshes are ignored.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Typed handler signature for the four row events declared on the table, so subscribers
    ''' receive the typed row and action through T_ShzVR030Fhyo2_2IppanRowChangeEvent.
    ''' </summary>
    Public Delegate Sub T_ShzVR030Fhyo2_2IppanRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzVR030Fhyo2_2IppanRowChangeEvent)
    
    Partial Public Class T_ShzVR030Fhyo2_2IppanDataTable
        ''' <summary>
        ''' TableName is set before InitClass so that the table already carries its fixed name while
        ''' its schema is built. The DataSet's InitVars relies on this name to find the table again.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzVR030Fhyo2_2Ippan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from a plain DataTable without copying columns or rows. It
        ''' reads table.DataSet several times, so the source table must belong to a DataSet, or
        ''' these lines fail with a null reference.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source differs from its DataSet. Otherwise the
            ' new table keeps following whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, for example "ja-JP" against "en-US".
            ' Only a table whose culture differs from its DataSet's gets its own Locale here.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when it overrides the DataSet's
            ' value.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each column property returns a cached DataColumn field, so callers can index rows by
        ''' column object instead of by name string. The properties are read-only, and the fields
        ''' are filled by the table's own initialization.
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
        
        Public ReadOnly Property Fhyo2_2Kingaku1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1C
            End Get
        End Property
        
        ''' <summary>
        ''' Several Kingaku columns have a companion whose name ends in Kbn (1C, 9C, 10A/B/C, 12C,
        ''' 24A/B/C and 25A/B/C). The names are kept exactly as they stand.
        ''' </summary>
        Public ReadOnly Property Fhyo2_2Kingaku1CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku1XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku4XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku4X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku7XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku7X
            End Get
        End Property
        
        ''' <summary>
        ''' The only rate-named column in the table. It sits between the Kingaku7X and Kingaku9A
        ''' columns, and code that walks these properties in order should keep that position in
        ''' mind.
        ''' </summary>
        Public ReadOnly Property KazeiUriageRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageRate
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9B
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
        
        Public ReadOnly Property Fhyo2_2Kingaku9XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku10AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku10BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku10BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku10CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku10XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku11C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku11XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku11X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku12C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku12CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku12CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku12XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku12X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku13C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku13XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku13X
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
        
        Public ReadOnly Property Fhyo2_2Kingaku14XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku14X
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
        
        Public ReadOnly Property Fhyo2_2Kingaku15XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku15X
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
        
        Public ReadOnly Property Fhyo2_2Kingaku16XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku16X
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
        
        Public ReadOnly Property Fhyo2_2Kingaku17XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku17X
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
        
        Public ReadOnly Property Fhyo2_2Kingaku18XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku18X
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
        
        Public ReadOnly Property Fhyo2_2Kingaku19XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku19X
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
        
        Public ReadOnly Property Fhyo2_2Kingaku20XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku20X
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
        
        Public ReadOnly Property Fhyo2_2Kingaku21XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku21X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku22AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku22A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku22BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku22B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku22CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku22C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku22XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku22X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku23AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku23A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku23BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku23B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku23CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku23C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku23XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku23X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku24AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku24A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku24AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku24AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku24BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku24B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku24BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku24BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku24CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku24C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku24CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku24CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku24XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku24X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku25AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku25A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku25AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku25AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku25BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku25B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku25BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku25BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku25CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku25C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku25CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku25CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku25XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku25X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku26AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku26A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku26BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku26B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku26CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku26C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku26XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku26X
            End Get
        End Property
        
        ''' <summary>
        ''' The last three accessors expose the row version and last-update columns, which sit after
        ''' all the Kingaku columns.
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
        ''' Reports the same number as Rows.Count, including rows marked deleted but not yet
        ''' accepted, because those stay in the collection until AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer that casts the row at the given position to the typed row class. An
        ''' index outside 0 to Count-1 fails in Rows before the cast is reached.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzVR030Fhyo2_2IppanRow
            Get
                Return CType(Me.Rows(index),T_ShzVR030Fhyo2_2IppanRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four row events use the typed handler so subscribers get the typed row rather than a
        ''' plain DataRow. Raising them happens through the table's row-change handling, not through
        ''' these declarations.
        ''' </summary>
        Public Event T_ShzVR030Fhyo2_2IppanRowChanging As T_ShzVR030Fhyo2_2IppanRowChangeEventHandler
        
        Public Event T_ShzVR030Fhyo2_2IppanRowChanged As T_ShzVR030Fhyo2_2IppanRowChangeEventHandler
        
        Public Event T_ShzVR030Fhyo2_2IppanRowDeleting As T_ShzVR030Fhyo2_2IppanRowChangeEventHandler
        
        Public Event T_ShzVR030Fhyo2_2IppanRowDeleted As T_ShzVR030Fhyo2_2IppanRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an existing typed row to Rows. The standard collection rules apply: a row already
        ''' attached to this or another table is rejected with ArgumentException. Because
        ''' EnforceConstraints is on in the DataSet, a row that breaks a constraint is rejected with
        ''' ConstraintException.
        ''' </summary>
        Public Sub AddT_ShzVR030Fhyo2_2IppanRow(ByVal row As T_ShzVR030Fhyo2_2IppanRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class T_ShzVR030Fhyo2_2IppanRow
        ''' <summary>
        ''' Each Set…Null method writes Convert.DBNull, the same object as DBNull.Value, into one
        ''' column through the row's column indexer. The column's RowChanging and RowChanged
        ''' handling runs just as for any other assignment. Whether the null is accepted depends on
        ''' that column's AllowDBNull setting.
        ''' </summary>
        Public Sub SetFhyo2_2Kingaku10BNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku10CNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku10XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10XColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku11CNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku11CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku11XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku11XColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku12CNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku12CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku12XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku12XColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku13CNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku13CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku13XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku13XColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku14ANull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku14BNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku14CNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku14XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku14XColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku15ANull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku15BNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku15CNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku15XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku15XColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku16ANull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku16BNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku16CNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku16XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16XColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku17ANull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku17BNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku17CNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku17XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17XColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku18ANull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku18BNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku18CNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku18XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18XColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku19ANull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku19BNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku19CNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku19XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19XColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku20ANull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku20BNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku20CNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku20XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20XColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku21ANull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku21AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku21BNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku21BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku21CNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku21CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku21XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku21XColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku22ANull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku22AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku22BNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku22BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku22CNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku22CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku22XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku22XColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku23ANull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku23AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku23BNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku23BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears only the 23X column, leaving 23A and 23B as they are. As with the other setters,
        ''' it goes through the column object rather than the name, so a column rename in the schema
        ''' does not affect this call.
        ''' </summary>
        Public Sub SetFhyo2_2Kingaku23XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku23XColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku24ANull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku24AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku24BNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku24BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku24XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku24XColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku25ANull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku25BNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo2_2Kingaku25XNull()
            Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku25XColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Immutable argument for the typed row events. The row and action are fixed at construction
    ''' and exposed only through read-only properties.
    ''' </summary>
    Public Class T_ShzVR030Fhyo2_2IppanRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzVR030Fhyo2_2IppanRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action as given, with no null check, so a handler can receive a
        ''' Nothing row if a caller passes one.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzVR030Fhyo2_2IppanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As T_ShzVR030Fhyo2_2IppanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction supplied at construction, such as Add, Change or Delete.
        ''' Handlers can branch on it, since the same event argument class serves all four row
        ''' events.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
