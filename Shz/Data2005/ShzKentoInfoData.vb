Option Strict Off
Option Explicit On

'''<summary>
'''ShzKentoInfoData の型付きデータセット（テーブル T_ShzKentoInfo）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class ShzKentoInfoData
    Inherits Global.System.Data.DataSet
    Public Const TypeDataSetId As String = "ShzKentoInfoData"
    
    Private tableT_ShzKentoInfo As T_ShzKentoInfoDataTable
    
    ''' <summary>
    ''' Builds the table and columns inside BeginInit/EndInit, then hooks SchemaChanged to both the
    ''' Tables and Relations collections so the cached table field is rebound whenever one of them
    ''' has an item removed.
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
    
    Public ReadOnly Property T_ShzKentoInfo() As T_ShzKentoInfoDataTable
        Get
            Return Me.tableT_ShzKentoInfo
        End Get
    End Property
    
    ''' <summary>
    ''' The DataSet base calls this when a derived dataset is initialised; it reruns InitClass so
    ''' the typed table and its columns are recreated.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base clone yields a ShzKentoInfoData whose tableT_ShzKentoInfo field must point at its
    ''' own table, so InitVars rebinds it; the serialization mode is copied across as well.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzKentoInfoData = CType(MyBase.Clone,ShzKentoInfoData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' With initTable False, only the dataset-level table field is rebound; with True, the table's
    ''' column fields are also rebound. If no table named "T_ShzKentoInfo" exists, the lookup gives
    ''' Nothing and the nested InitVars is skipped.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_ShzKentoInfo = CType(MyBase.Tables("T_ShzKentoInfo"),T_ShzKentoInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ShzKentoInfo) Is Nothing) Then
                Me.tableT_ShzKentoInfo.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' The schema is case-sensitive and enforces constraints, so the unique key in the table's
    ''' InitClass is checked on every add or change. The schema is serialised with the data so a
    ''' receiver can rebuild the typed table.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzKentoInfoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_ShzKentoInfo = New T_ShzKentoInfoDataTable()
        MyBase.Tables.Add(Me.tableT_ShzKentoInfo)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Only Remove actions matter. Add and Refresh are ignored. After the table is removed,
    ''' InitVars finds no table and sets the field to Nothing, so T_ShzKentoInfo stops returning the
    ''' detached table. A removal from Relations also triggers this.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_ShzKentoInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzKentoInfoRow)
        ''' <summary>
        ''' Column fields are cached by InitClass on construction and looked up again by name in
        ''' InitVars after cloning.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnHanteiTantosha As Global.System.Data.DataColumn
        
        Private columnYohiKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzKentoInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the name, prefix and capacity. Case sensitivity, locale and namespace are copied
        ''' only when they differ from the owning dataset, so matching values keep being inherited.
        ''' The table passed in must belong to a DataSet, since table.DataSet is dereferenced.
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
        
        Public ReadOnly Property HanteiTantoshaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHanteiTantosha
            End Get
        End Property
        
        Public ReadOnly Property YohiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYohiKbn
            End Get
        End Property
        
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges is called. For example, 3
        ''' rows with one deleted still give 3.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position in Rows order; an index outside 0 to Count-1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzKentoInfoRow
            Get
                Return CType(Me.Rows(index),T_ShzKentoInfoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row should come from NewT_ShzKentoInfoRow on this table. A null key or a duplicate
        ''' JimushoID/NaibuID pair breaks Constraint1 or AllowDBNull and the add throws.
        ''' </summary>
        Public Overloads Sub AddT_ShzKentoInfoRow(ByVal row As T_ShzKentoInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The base clone copies the schema only, so the column fields are rebound to the clone's
        ''' own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzKentoInfoDataTable = CType(MyBase.Clone,T_ShzKentoInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class uses this when cloning or copying, so copies stay T_ShzKentoInfoDataTable
        ''' rather than plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzKentoInfoDataTable()
        End Function
        
        ''' <summary>
        ''' Each field is found by column name; a column that is missing from the schema leaves its
        ''' field as Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnHanteiTantosha = MyBase.Columns("HanteiTantosha")
            Me.columnYohiKbn = MyBase.Columns("YohiKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' The order in which columns are added fixes the ItemArray order. Constraint1 with True
        ''' makes JimushoID plus NaibuID the primary key. For example, ("A",1) and ("A",2) can
        ''' coexist, but a second ("A",1) throws ConstraintException. Because CaseSensitive is on,
        ''' "a" and "A" count as different JimushoID values.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnHanteiTantosha = New Global.System.Data.DataColumn("HanteiTantosha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHanteiTantosha)
            Me.columnYohiKbn = New Global.System.Data.DataColumn("YohiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYohiKbn)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' The new row is detached and has no key yet; it joins the table only through
        ''' AddT_ShzKentoInfoRow.
        ''' </summary>
        Public Function NewT_ShzKentoInfoRow() As T_ShzKentoInfoRow
            Return CType(Me.NewRow,T_ShzKentoInfoRow)
        End Function
        
        ''' <summary>
        ''' This lets NewRow and the loading paths create T_ShzKentoInfoRow instances instead of
        ''' plain DataRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzKentoInfoRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzKentoInfoRow)
        End Function
        
        ''' <summary>
        ''' Rows.Remove drops the row at once rather than marking it Deleted, so the removal is not
        ''' kept as a pending change.
        ''' </summary>
        Public Sub RemoveT_ShzKentoInfoRow(ByVal row As T_ShzKentoInfoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class T_ShzKentoInfoRow
        Inherits Global.System.Data.DataRow
        Private tableT_ShzKentoInfo As T_ShzKentoInfoDataTable
        
        ''' <summary>
        ''' Caches the owning table so each accessor can reach its column object and column name.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzKentoInfo = CType(Me.Table,T_ShzKentoInfoDataTable)
        End Sub
        
        ''' <summary>
        ''' The N-prefixed properties read and write the raw cell. The getter returns DBNull.Value
        ''' for a null cell, and the setter accepts DBNull, which the typed setter cannot take.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzKentoInfo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKentoInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writes the same cell as NJimushoID, but the getter passes the value through
        ''' NullReplace.NStr so the caller gets a String. Each access looks the cell up by column
        ''' name.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKentoInfo.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKentoInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzKentoInfo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKentoInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The column is Integer, and the getter converts the cell with NullReplace.NInt rather
        ''' than a direct cast.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzKentoInfo.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKentoInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HanteiTantosha() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKentoInfo.HanteiTantoshaColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKentoInfo.HanteiTantoshaColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter always returns a Boolean after NullReplace.NBool, so use IsYohiKbnNull to
        ''' tell a null cell apart from a stored value.
        ''' </summary>
        Public Property YohiKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKentoInfo.YohiKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKentoInfo.YohiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKentoInfo.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKentoInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The check uses the column object, not its name, and is true when the cell holds DBNull.
        ''' </summary>
        Public Function IsHanteiTantoshaNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKentoInfo.HanteiTantoshaColumn)
        End Function
        
        Public Function IsYohiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKentoInfo.YohiKbnColumn)
        End Function
    End Class
End Class
