Option Strict Off
Option Explicit On

'''<summary>
'''Shz8perFudosanKazeiData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz8perFudosanKazeiData
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, so the dataset type can be named
    ''' as a string without building an instance.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz8perFudosanKazeiData"
    
    ''' <summary>
    ''' Cached reference to the one table added in InitClass. InitVars re-reads it from the Tables
    ''' collection by name, so it follows the dataset's current contents after a clone or a removal.
    ''' </summary>
    Private tableT_Shz8perFudosanKazei As T_Shz8perFudosanKazeiDataTable
    
    ''' <summary>
    ''' Builds the schema inside a BeginInit/EndInit bracket, then attaches the schema-change
    ''' handlers before EndInit. The handlers are attached after InitClass, so the initial
    ''' Tables.Add is not observed; SchemaChanged would ignore an add anyway.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit marks the dataset as initializing while InitClass configures options and adds
        ' the table; EndInit closes that state once setup is done.
        Me.BeginInit
        Me.InitClass
        ' A single handler serves both the Tables and the Relations collections. A removal from
        ' either one makes SchemaChanged refresh the typed field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking the table up. After the table has been removed,
    ''' SchemaChanged re-runs InitVars, whose name lookup finds nothing, so this property then
    ''' returns Nothing.
    ''' </summary>
    Public ReadOnly Property T_Shz8perFudosanKazei() As T_Shz8perFudosanKazeiDataTable
        Get
            Return Me.tableT_Shz8perFudosanKazei
        End Get
    End Property
    
    ''' <summary>
    ''' Override of the System.Data.DataSet hook for initializing a derived dataset. It repeats the
    ''' constructor's BeginInit, InitClass and EndInit sequence but does not attach the
    ''' schema-change handlers again.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone yields an instance of this type that carries a copy of the schema. InitVars
    ''' then points the clone's typed field at the table in the clone's own Tables collection, so
    ''' the clone's T_Shz8perFudosanKazei property returns the clone's table and not the original's.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Shz8perFudosanKazeiData = CType(MyBase.Clone,Shz8perFudosanKazeiData)
        cln.InitVars
        ' The serialization mode is copied explicitly so that the clone serializes its schema the
        ' same way the source does.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes True, so the typed table's own InitVars also runs.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks up the table by the fixed name that the table's public constructor assigns. The CType
    ''' cast throws InvalidCastException if a table with that name exists but is not of the typed
    ''' class. When initTable is False, only the dataset-level field is refreshed.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_Shz8perFudosanKazei = CType(MyBase.Tables("T_Shz8perFudosanKazei"),T_Shz8perFudosanKazeiDataTable)
        If (initTable = true) Then
            ' The name lookup returns Nothing once the table is gone (for example on the
            ' SchemaChanged path after a removal), so the nested refresh is skipped in that case.
            If (Not (Me.tableT_Shz8perFudosanKazei) Is Nothing) Then
                Me.tableT_Shz8perFudosanKazei.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset-level options and then adds the single typed table. Both the constructor
    ''' and InitializeDerivedDataSet call it, in each case between BeginInit and EndInit.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "Shz8perFudosanKazeiData"
        Me.Prefix = ""
        ' With EnforceConstraints set to True, constraint checks on this dataset's tables are
        ' active when rows are edited or loaded.
        Me.EnforceConstraints = true
        ' IncludeSchema makes the serialized form carry the full schema alongside the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The public table constructor names the table "T_Shz8perFudosanKazei", which is the key
        ' InitVars later uses to find it again.
        Me.tableT_Shz8perFudosanKazei = New T_Shz8perFudosanKazeiDataTable()
        MyBase.Tables.Add(Me.tableT_Shz8perFudosanKazei)
        ' CaseSensitive is set after the table has been added. With True, string comparisons for
        ' sorting, filtering and searching in the dataset's tables distinguish letter case, so
        ' "ABC" and "abc" do not match.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Responds only to Remove actions and ignores Add and Refresh. Because the handler also
    ''' watches Relations, removing a relation triggers the same field refresh even though the table
    ''' is still present.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' Re-reading by name replaces a reference to a detached table with Nothing, or keeps
            ' the same table if something else was removed.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Handler signature for this table's row-change notifications. It receives the
    ''' T_Shz8perFudosanKazeiRowChangeEvent arguments defined at the end of the class.
    ''' </summary>
    Public Delegate Sub T_Shz8perFudosanKazeiRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz8perFudosanKazeiRowChangeEvent)
    
    Partial Public Class T_Shz8perFudosanKazeiDataTable
        ''' <summary>
        ''' TableName is assigned before InitClass so that the table already has the name that the
        ''' dataset's InitVars searches for when it is added.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz8perFudosanKazei"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes naming and settings from an existing untyped table but copies no columns or rows
        ''' itself. It reads table.DataSet, so the source table must belong to a dataset; otherwise
        ''' the comparison on the next line dereferences Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copies CaseSensitive, Locale and Namespace only when they differ from the owning
            ' dataset's values. Settings that match the dataset are left unset here instead of
            ' being fixed on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, "ja-JP" on the table
            ' against "ja-JP" on the dataset leaves Locale untouched, while "en-US" against
            ' "ja-JP" copies the table's locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Unlike the three settings above, Prefix and MinimumCapacity are copied
            ' unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns a cached DataColumn field. The row class's null helpers use
        ''' these objects to index row fields directly by column instead of by name.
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
        
        Public ReadOnly Property FudosanKazeiZeiTekiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazeiZeiTekiyoKbn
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
        
        ''' <summary>
        ''' Same accessor pattern as the numbered columns; it exposes the FudosanKazeiName3 column
        ''' object for indexing and null checks.
        ''' </summary>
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
    End Class
    
    Partial Public Class T_Shz8perFudosanKazeiRow
        ''' <summary>
        ''' Writes DBNull.Value through the row's DataColumn indexer. The change therefore goes
        ''' through the usual DataTable column-change and row-change events, and it remains a
        ''' pending edit until AcceptChanges or RejectChanges.
        ''' </summary>
        Public Sub SetFudosanKazei2BNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei2CNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei2DNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when the stored value for this column is DBNull.Value, which includes right
        ''' after SetFudosanKazei3ANull. The check goes through the typed table's column accessor,
        ''' not a column name.
        ''' </summary>
        Public Function IsFudosanKazei3ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei3AColumn)
        End Function
        
        ''' <summary>
        ''' Each SetXNull helper pairs with its IsXNull check. After SetFudosanKazei3ANull,
        ''' IsFudosanKazei3ANull reports True until a value is written to that column again.
        ''' </summary>
        Public Sub SetFudosanKazei3ANull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei3BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei3BColumn)
        End Function
        
        Public Sub SetFudosanKazei3BNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei3CNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei3DNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei4ANull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei4BNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei4CNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei4DNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei4ENull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4EColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same null test as the other IsXNull helpers, applied to the 5A column through the owning
        ''' table's accessor.
        ''' </summary>
        Public Function IsFudosanKazei5ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei5AColumn)
        End Function
        
        Public Sub SetFudosanKazei5ANull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei5BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei5BColumn)
        End Function
        
        Public Sub SetFudosanKazei5BNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei5CNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei5DNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A caller can test this before reading the 6A field, so that the DBNull state can be
        ''' handled on its own.
        ''' </summary>
        Public Function IsFudosanKazei6ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei6AColumn)
        End Function
        
        Public Sub SetFudosanKazei6ANull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei6AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei6BNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei6BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei7ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei7AColumn)
        End Function
        
        Public Sub SetFudosanKazei7ANull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei7CNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei7DNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei7DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether the 8A field currently holds DBNull.Value; the paired setter below puts
        ''' it into that state.
        ''' </summary>
        Public Function IsFudosanKazei8ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei8AColumn)
        End Function
        
        Public Sub SetFudosanKazei8ANull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei8AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei8BNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei8BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei9ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei9AColumn)
        End Function
        
        Public Sub SetFudosanKazei9ANull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei9AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei9BNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei9BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The 10-series helpers follow the same pair pattern: IsXNull reads the null state, and
        ''' SetXNull writes DBNull.Value through the indexer.
        ''' </summary>
        Public Function IsFudosanKazei10ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei10AColumn)
        End Function
        
        Public Sub SetFudosanKazei10ANull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei10BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei10BColumn)
        End Function
        
        Public Sub SetFudosanKazei10BNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei10CNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei10DNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei10DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the 11A field for DBNull.Value using the column object from the owning typed
        ''' table.
        ''' </summary>
        Public Function IsFudosanKazei11ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei11AColumn)
        End Function
        
        Public Sub SetFudosanKazei11ANull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei11BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei11BColumn)
        End Function
        
        Public Sub SetFudosanKazei11BNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei11CNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei11DNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei11DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same pattern for 12A. Each call looks up the column through the typed table's accessor
        ''' instead of caching it in the row.
        ''' </summary>
        Public Function IsFudosanKazei12ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei12AColumn)
        End Function
        
        Public Sub SetFudosanKazei12ANull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei12BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei12BColumn)
        End Function
        
        Public Sub SetFudosanKazei12BNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei12CNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei12DNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei12DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for 13A. A True result means the field holds DBNull.Value, not a typed
        ''' default.
        ''' </summary>
        Public Function IsFudosanKazei13ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei13AColumn)
        End Function
        
        Public Sub SetFudosanKazei13ANull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei13BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFudosanKazei.FudosanKazei13BColumn)
        End Function
        
        Public Sub SetFudosanKazei13BNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei13CNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei13DNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei13DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the 14A field to DBNull.Value. The 14B to 14E and 15A setters below do the same
        ''' for their own columns.
        ''' </summary>
        Public Sub SetFudosanKazei14ANull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei14BNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei14CNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei14DNull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei14ENull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei14EColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Writes DBNull.Value to the 15A field through the typed table's column accessor; like the
        ''' other setters, it raises the row's change events.
        ''' </summary>
        Public Sub SetFudosanKazei15ANull()
            Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei15AColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event arguments that carry the affected typed row and the DataRowAction, such as Add, Change
    ''' or Delete. Both values are fixed at construction and exposed read-only.
    ''' </summary>
    Public Class T_Shz8perFudosanKazeiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Stored as passed to the constructor, with no check for Nothing.
        ''' </summary>
        Private eventRow As T_Shz8perFudosanKazeiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and the action exactly as given; nothing is validated or copied.
        ''' </summary>
        Public Sub New(ByVal row As T_Shz8perFudosanKazeiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row supplied at construction; handlers read its fields through the typed row
        ''' members.
        ''' </summary>
        Public ReadOnly Property Row() As T_Shz8perFudosanKazeiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action supplied at construction; handlers can branch on it, for example treating
        ''' Delete differently from Change.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
