Option Strict Off
Option Explicit On

'''<summary>
'''ShzMainKazeiShiireData の型付きデータセット（テーブル T_ShzMainKazeiShiire）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class ShzMainKazeiShiireData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Constant identifier string, equal to the DataSetName that InitClass assigns.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzMainKazeiShiireData"
    
    ''' <summary>
    ''' Cached reference to the single table. The typed property returns it, so InitVars must
    ''' refresh it after cloning or table removal.
    ''' </summary>
    Private tableT_ShzMainKazeiShiire As T_ShzMainKazeiShiireDataTable
    
    ''' <summary>
    ''' The schema is built inside BeginInit and EndInit before the handler is hooked up, so adding
    ''' the table during InitClass does not raise SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' Shared handler for table and relation collection changes; only removals re-bind the
        ' cached field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field, not a lookup in Tables, so it depends on InitVars having been run
    ''' after schema changes.
    ''' </summary>
    Public ReadOnly Property T_ShzMainKazeiShiire() As T_ShzMainKazeiShiireDataTable
        Get
            Return Me.tableT_ShzMainKazeiShiire
        End Get
    End Property
    
    ''' <summary>
    ''' Builds the same schema as the public constructor, without attaching the SchemaChanged
    ''' handler.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' InitVars makes the clone's cached fields point at its own table and columns, found by name.
    ''' SchemaSerializationMode is copied by hand afterwards.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzMainKazeiShiireData = CType(MyBase.Clone,ShzMainKazeiShiireData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Refreshes the table field and also that table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' A Nothing lookup result, meaning no table named T_ShzMainKazeiShiire, leaves the field
    ''' Nothing and skips column re-binding. Passing False refreshes only the table field.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_ShzMainKazeiShiire = CType(MyBase.Tables("T_ShzMainKazeiShiire"),T_ShzMainKazeiShiireDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ShzMainKazeiShiire) Is Nothing) Then
                Me.tableT_ShzMainKazeiShiire.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' With EnforceConstraints True, the table's primary key and non-null rules are checked on
    ''' every add or edit. IncludeSchema writes the schema with serialized data.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzMainKazeiShiireData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_ShzMainKazeiShiire = New T_ShzMainKazeiShiireDataTable()
        MyBase.Tables.Add(Me.tableT_ShzMainKazeiShiire)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Reacts only to Remove. Re-running InitVars stops the typed property from returning a table
    ''' that is no longer in Tables.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_ShzMainKazeiShiireDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzMainKazeiShiireRow)
        ''' <summary>
        ''' Each column field is created in InitClass and re-read by name in InitVars. Both must use
        ''' the same column name, or the cloned table's field ends up Nothing.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnRenban As Global.System.Data.DataColumn
        
        Private columnShisanShurui As Global.System.Data.DataColumn
        
        Private columnShutokuDate As Global.System.Data.DataColumn
        
        Private columnShutokuKakaku As Global.System.Data.DataColumn
        
        Private columnTorihikisakiName As Global.System.Data.DataColumn
        
        Private columnTorihikisakiAddress As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is fixed before InitClass. The set's InitVars finds the table by this
        ''' exact name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzMainKazeiShiire"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies TableName, Prefix and MinimumCapacity, plus CaseSensitive, Locale and Namespace
        ''' only where they differ from the owning DataSet. Locales are compared by their string
        ''' form. The source table must belong to a DataSet. No columns are created, so column
        ''' fields remain Nothing until InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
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
        
        Public ReadOnly Property RenbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenban
            End Get
        End Property
        
        Public ReadOnly Property ShisanShuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanShurui
            End Get
        End Property
        
        Public ReadOnly Property ShutokuDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuDate
            End Get
        End Property
        
        Public ReadOnly Property ShutokuKakakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuKakaku
            End Get
        End Property
        
        Public ReadOnly Property TorihikisakiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorihikisakiName
            End Get
        End Property
        
        Public ReadOnly Property TorihikisakiAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorihikisakiAddress
            End Get
        End Property
        
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows that are marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access by position; an index outside 0 to Count-1 throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzMainKazeiShiireRow
            Get
                Return CType(Me.Rows(index),T_ShzMainKazeiShiireRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row built by NewT_ShzMainKazeiShiireRow. A duplicate JimushoID, NaibuID and
        ''' Renban combination is rejected while constraints are enforced.
        ''' </summary>
        Public Overloads Sub AddT_ShzMainKazeiShiireRow(ByVal row As T_ShzMainKazeiShiireRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The base copy is followed by InitVars, so the clone's column fields refer to its own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzMainKazeiShiireDataTable = CType(MyBase.Clone,T_ShzMainKazeiShiireDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create empty copies of this typed table rather than a plain
        ''' DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzMainKazeiShiireDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds the fields by column name after a clone. A missing name yields Nothing for that
        ''' field.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnRenban = MyBase.Columns("Renban")
            Me.columnShisanShurui = MyBase.Columns("ShisanShurui")
            Me.columnShutokuDate = MyBase.Columns("ShutokuDate")
            Me.columnShutokuKakaku = MyBase.Columns("ShutokuKakaku")
            Me.columnTorihikisakiName = MyBase.Columns("TorihikisakiName")
            Me.columnTorihikisakiAddress = MyBase.Columns("TorihikisakiAddress")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Column types matter to callers: ShutokuKakaku is Decimal, ShutokuDate is Date, and
        ''' RowVersion holds a byte array. Only the three key columns are non-nullable. Example:
        ''' rows ("A01", 5, 1) and ("A01", 5, 2) can coexist because Renban differs, but a second
        ''' ("A01", 5, 1) fails Constraint1.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnRenban = New Global.System.Data.DataColumn("Renban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenban)
            Me.columnShisanShurui = New Global.System.Data.DataColumn("ShisanShurui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanShurui)
            Me.columnShutokuDate = New Global.System.Data.DataColumn("ShutokuDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuDate)
            Me.columnShutokuKakaku = New Global.System.Data.DataColumn("ShutokuKakaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuKakaku)
            Me.columnTorihikisakiName = New Global.System.Data.DataColumn("TorihikisakiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTorihikisakiName)
            Me.columnTorihikisakiAddress = New Global.System.Data.DataColumn("TorihikisakiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTorihikisakiAddress)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The True argument makes JimushoID, NaibuID and Renban the primary key, which also
            ' enables Rows.Find on those three values.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnRenban}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnRenban.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Creates a detached typed row through NewRowFromBuilder. Key columns must be filled
        ''' before adding, since they reject DBNull.
        ''' </summary>
        Public Function NewT_ShzMainKazeiShiireRow() As T_ShzMainKazeiShiireRow
            Return CType(Me.NewRow,T_ShzMainKazeiShiireRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow and when rows are loaded, so every row of this table is the typed row
        ''' class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzMainKazeiShiireRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzMainKazeiShiireRow)
        End Function
        
        Public Sub RemoveT_ShzMainKazeiShiireRow(ByVal row As T_ShzMainKazeiShiireRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class T_ShzMainKazeiShiireRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table captured at construction; each accessor reads its column name through it.
        ''' </summary>
        Private tableT_ShzMainKazeiShiire As T_ShzMainKazeiShiireDataTable
        
        ''' <summary>
        ''' Caches the owning table, because each property below depends on it.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzMainKazeiShiire = CType(Me.Table,T_ShzMainKazeiShiireDataTable)
        End Sub
        
        ''' <summary>
        ''' Raw accessor: returns and accepts DBNull unchanged, unlike JimushoID, which converts
        ''' through NullReplace.NStr.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzMainKazeiShiire.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzMainKazeiShiire.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzMainKazeiShiire.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzMainKazeiShiire.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzMainKazeiShiire.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzMainKazeiShiire.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Converts through NullReplace.NInt. Use NNaibuID to see whether the cell is actually
        ''' DBNull.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzMainKazeiShiire.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzMainKazeiShiire.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NRenban() As Object
            Get
                Return Me(Me.tableT_ShzMainKazeiShiire.RenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzMainKazeiShiire.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Renban is the third key column, so setting it to a value already used with the same
        ''' JimushoID and NaibuID violates the primary key.
        ''' </summary>
        Public Property Renban() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzMainKazeiShiire.RenbanColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzMainKazeiShiire.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShisanShurui() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzMainKazeiShiire.ShisanShuruiColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzMainKazeiShiire.ShisanShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Converts through NullReplace.NDec. Because the column accepts DBNull, use
        ''' IsShutokuKakakuNull to tell an empty cell apart from a stored amount.
        ''' </summary>
        Public Property ShutokuKakaku() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzMainKazeiShiire.ShutokuKakakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzMainKazeiShiire.ShutokuKakakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorihikisakiName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzMainKazeiShiire.TorihikisakiNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzMainKazeiShiire.TorihikisakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorihikisakiAddress() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzMainKazeiShiire.TorihikisakiAddressColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzMainKazeiShiire.TorihikisakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed string access to LastUpdateUserID through NullReplace.NStr; the setter writes the
        ''' raw value.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzMainKazeiShiire.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzMainKazeiShiire.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull checks the current value of the ShutokuDate column for DBNull.
        ''' </summary>
        Public Function IsShutokuDateNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzMainKazeiShiire.ShutokuDateColumn)
        End Function
        
        ''' <summary>
        ''' Returns True after SetShutokuKakakuNull, or when the cell was never assigned.
        ''' </summary>
        Public Function IsShutokuKakakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzMainKazeiShiire.ShutokuKakakuColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull.Value. This is allowed because ShutokuKakaku is not a key column and
        ''' accepts nulls.
        ''' </summary>
        Public Sub SetShutokuKakakuNull()
            Me(Me.tableT_ShzMainKazeiShiire.ShutokuKakakuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
