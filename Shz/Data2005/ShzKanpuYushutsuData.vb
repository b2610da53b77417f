Option Strict Off
Option Explicit On

'''<summary>
'''ShzKanpuYushutsuData の型付きデータセット（テーブル T_ShzKanpuYushutsu）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class ShzKanpuYushutsuData
    Inherits Global.System.Data.DataSet
    Public Const TypeDataSetId As String = "ShzKanpuYushutsuData"
    
    ''' <summary>
    ''' Holds the set's one table. InitClass assigns it, and InitVars re-reads it by name after a
    ''' clone or a removal. The T_ShzKanpuYushutsu property returns this field, so it gives Nothing
    ''' once the table has left Tables.
    ''' </summary>
    Private tableT_ShzKanpuYushutsu As T_ShzKanpuYushutsuDataTable
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit. SchemaChanged is attached to both Tables
    ''' and Relations only after InitClass has added the table, so that first Add is never seen by
    ''' the handler. Only later removals make the handler re-cache the table field.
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
    
    ''' <summary>
    ''' Returns the cached field instead of looking up Tables by name, so the result is whatever the
    ''' last InitClass or InitVars call left there.
    ''' </summary>
    Public ReadOnly Property T_ShzKanpuYushutsu() As T_ShzKanpuYushutsuDataTable
        Get
            Return Me.tableT_ShzKanpuYushutsu
        End Get
    End Property
    
    ''' <summary>
    ''' Builds the same schema as the constructor but attaches no CollectionChanged handlers. On an
    ''' instance set up this way, removing the table does not re-cache the field.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base clone copies the schema without rows. InitVars then binds the copy's table field
    ''' and the table's column fields to the copy's own objects by name. The serialization mode is
    ''' carried over explicitly.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzKanpuYushutsuData = CType(MyBase.Clone,ShzKanpuYushutsuData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by its literal name. If the table is gone, the field becomes Nothing and
    ''' the column re-cache is skipped instead of failing. With initTable False, only the table
    ''' field is refreshed and the table's column fields keep their old values.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_ShzKanpuYushutsu = CType(MyBase.Tables("T_ShzKanpuYushutsu"),T_ShzKanpuYushutsuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ShzKanpuYushutsu) Is Nothing) Then
                Me.tableT_ShzKanpuYushutsu.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' With EnforceConstraints True, the three-column key and the non-null rules are checked on
    ''' each Add and on each key change. With CaseSensitive True, key strings that differ only in
    ''' letter case, such as "a01" and "A01", do not collide.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzKanpuYushutsuData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        ' IncludeSchema writes the full table and column definitions into serialized output
        ' together with the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_ShzKanpuYushutsu = New T_ShzKanpuYushutsuDataTable()
        MyBase.Tables.Add(Me.tableT_ShzKanpuYushutsu)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Acts only on Remove. When any table or relation is removed, InitVars re-reads by name, so
    ''' the cached field cannot keep a table that has left the set.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_ShzKanpuYushutsuDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzKanpuYushutsuRow)
        ''' <summary>
        ''' Column fields are cached so that accessors avoid name lookups. InitClass assigns them on
        ''' a new table and InitVars assigns them after a clone. The copy constructor assigns none
        ''' of them, so they stay Nothing there until InitVars runs.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnRenban As Global.System.Data.DataColumn
        
        Private columnTorihikisakiName As Global.System.Data.DataColumn
        
        Private columnTorihikisakiAddress As Global.System.Data.DataColumn
        
        Private columnTorihikiKingaku As Global.System.Data.DataColumn
        
        Private columnTorihikiShohinName As Global.System.Data.DataColumn
        
        Private columnShokatsuZeikanName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RowVersion, LastUpdateUserID and LastUpdateTime get no column property and no row
        ''' accessor. Code reaches them only through Columns or the row indexer by name.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Full constructor: names the table, then builds all eleven columns and the key
        ''' constraint. CreateInstance calls it, so new instances made by the base class start with
        ''' the same schema.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzKanpuYushutsu"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings and creates no columns. CaseSensitive, Locale and
        ''' Namespace are taken over only where the source differs from its own DataSet. A source
        ''' table whose DataSet is Nothing makes these comparisons throw NullReferenceException.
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
        
        Public ReadOnly Property TorihikiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorihikiKingaku
            End Get
        End Property
        
        Public ReadOnly Property TorihikiShohinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorihikiShohinName
            End Get
        End Property
        
        Public ReadOnly Property ShokatsuZeikanNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokatsuZeikanName
            End Get
        End Property
        
        ''' <summary>
        ''' Counts Rows, so rows marked Deleted but not yet accepted are still counted. Detached
        ''' rows made by NewT_ShzKanpuYushutsuRow are not.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is a position in Rows, not a key, and an out-of-range index raises
        ''' IndexOutOfRangeException. The cast cannot fail because NewRowFromBuilder creates every
        ''' row of this table.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzKanpuYushutsuRow
            Get
                Return CType(Me.Rows(index),T_ShzKanpuYushutsuRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adding runs the key and non-null checks. A row missing JimushoID, NaibuID or Renban
        ''' fails, and so does one whose three-part key matches an existing row. The row must come
        ''' from this table's NewT_ShzKanpuYushutsuRow.
        ''' </summary>
        Public Overloads Sub AddT_ShzKanpuYushutsuRow(ByVal row As T_ShzKanpuYushutsuRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' After the base clone, InitVars binds the copy's column fields to the copy's own columns,
        ''' so its accessors do not reach into this table.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzKanpuYushutsuDataTable = CType(MyBase.Clone,T_ShzKanpuYushutsuDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzKanpuYushutsuDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each field by exact column name. A name that no longer exists leaves that field
        ''' Nothing, and the row accessors that use it then throw NullReferenceException.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnRenban = MyBase.Columns("Renban")
            Me.columnTorihikisakiName = MyBase.Columns("TorihikisakiName")
            Me.columnTorihikisakiAddress = MyBase.Columns("TorihikisakiAddress")
            Me.columnTorihikiKingaku = MyBase.Columns("TorihikiKingaku")
            Me.columnTorihikiShohinName = MyBase.Columns("TorihikiShohinName")
            Me.columnShokatsuZeikanName = MyBase.Columns("ShokatsuZeikanName")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Columns are added in declaration order, which also fixes their ordinal positions, for
        ''' example in ItemArray.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnRenban = New Global.System.Data.DataColumn("Renban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenban)
            Me.columnTorihikisakiName = New Global.System.Data.DataColumn("TorihikisakiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTorihikisakiName)
            Me.columnTorihikisakiAddress = New Global.System.Data.DataColumn("TorihikisakiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTorihikisakiAddress)
            Me.columnTorihikiKingaku = New Global.System.Data.DataColumn("TorihikiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTorihikiKingaku)
            Me.columnTorihikiShohinName = New Global.System.Data.DataColumn("TorihikiShohinName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTorihikiShohinName)
            Me.columnShokatsuZeikanName = New Global.System.Data.DataColumn("ShokatsuZeikanName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokatsuZeikanName)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' Passing True makes the three columns the table's PrimaryKey. Rows ("J1",10,1) and
            ' ("J1",10,2) can coexist, but adding a second ("J1",10,1) raises ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnRenban}, true))
            ' Only the three key columns refuse DBNull. Every other column accepts it, which is
            ' why IsTorihikiKingakuNull can return True.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnRenban.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast succeeds. The row is detached, and
        ''' its key is not checked until AddT_ShzKanpuYushutsuRow.
        ''' </summary>
        Public Function NewT_ShzKanpuYushutsuRow() As T_ShzKanpuYushutsuRow
            Return CType(Me.NewRow,T_ShzKanpuYushutsuRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzKanpuYushutsuRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class the row type, so arrays it builds, such as results of Select, use
        ''' T_ShzKanpuYushutsuRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzKanpuYushutsuRow)
        End Function
        
        ''' <summary>
        ''' Rows.Remove drops the row from the collection outright instead of marking it Deleted, so
        ''' no pending delete is kept for it.
        ''' </summary>
        Public Sub RemoveT_ShzKanpuYushutsuRow(ByVal row As T_ShzKanpuYushutsuRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class T_ShzKanpuYushutsuRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning typed table, captured once. Every accessor reads column names through it.
        ''' </summary>
        Private tableT_ShzKanpuYushutsu As T_ShzKanpuYushutsuDataTable
        
        ''' <summary>
        ''' Reached only through NewRowFromBuilder, so Me.Table is always a
        ''' T_ShzKanpuYushutsuDataTable and the cast cannot fail.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzKanpuYushutsu = CType(Me.Table,T_ShzKanpuYushutsuDataTable)
        End Sub
        
        ''' <summary>
        ''' N-prefixed accessors return the raw cell, DBNull.Value included, so callers can detect a
        ''' missing value. The setter stores what it is given, and the column converts it or raises
        ''' ArgumentException.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzKanpuYushutsu.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A direct CType(cell, String) would throw InvalidCastException on DBNull, so this getter
        ''' hands the raw cell to NullReplace.NStr instead.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuYushutsu.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzKanpuYushutsu.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NaibuID is a key column with AllowDBNull False, so an added row never holds DBNull here.
        ''' On a detached row fresh from NewT_ShzKanpuYushutsuRow the cell is DBNull until it is
        ''' set.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzKanpuYushutsu.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NRenban() As Object
            Get
                Return Me(Me.tableT_ShzKanpuYushutsu.RenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Renban completes the three-part key. Setting it on an added row re-checks uniqueness at
        ''' once: setting 2 when ("J1",10,2) already exists throws ConstraintException.
        ''' </summary>
        Public Property Renban() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzKanpuYushutsu.RenbanColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NTorihikisakiName() As Object
            Get
                Return Me(Me.tableT_ShzKanpuYushutsu.TorihikisakiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.TorihikisakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorihikisakiName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuYushutsu.TorihikisakiNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.TorihikisakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NTorihikisakiAddress() As Object
            Get
                Return Me(Me.tableT_ShzKanpuYushutsu.TorihikisakiAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.TorihikisakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorihikisakiAddress() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuYushutsu.TorihikisakiAddressColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.TorihikisakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NTorihikiKingaku() As Object
            Get
                Return Me(Me.tableT_ShzKanpuYushutsu.TorihikiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.TorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed read goes through NullReplace.NDec. To see whether the cell is actually empty,
        ''' use NTorihikiKingaku or IsTorihikiKingakuNull.
        ''' </summary>
        Public Property TorihikiKingaku() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKanpuYushutsu.TorihikiKingakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.TorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NTorihikiShohinName() As Object
            Get
                Return Me(Me.tableT_ShzKanpuYushutsu.TorihikiShohinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.TorihikiShohinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorihikiShohinName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuYushutsu.TorihikiShohinNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.TorihikiShohinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShokatsuZeikanName() As Object
            Get
                Return Me(Me.tableT_ShzKanpuYushutsu.ShokatsuZeikanNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.ShokatsuZeikanNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShokatsuZeikanName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuYushutsu.ShokatsuZeikanNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuYushutsu.ShokatsuZeikanNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the column object rather than its name. Returns True only when the cell holds
        ''' DBNull, for example on a row added without setting TorihikiKingaku.
        ''' </summary>
        Public Function IsTorihikiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuYushutsu.TorihikiKingakuColumn)
        End Function
    End Class
End Class
