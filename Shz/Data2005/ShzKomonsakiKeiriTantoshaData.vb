Option Strict Off
Option Explicit On

'''<summary>
'''ShzKomonsakiKeiriTantoshaData の型付きデータセット（テーブル M_CmmKomonsakiKeiriTantosha）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class ShzKomonsakiKeiriTantoshaData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Holds the same string that InitClass assigns to DataSetName.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzKomonsakiKeiriTantoshaData"
    
    ''' <summary>
    ''' Cached reference to the only table. InitClass sets it, and InitVars re-reads it from Tables
    ''' by name, so it becomes Nothing once that table has been removed.
    ''' </summary>
    Private tableM_CmmKomonsakiKeiriTantosha As M_CmmKomonsakiKeiriTantoshaDataTable
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, then wires SchemaChanged to both the table
    ''' and relation collections. The handlers are attached after InitClass, so the Tables.Add
    ''' inside InitClass happens before any handler exists.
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
    ''' Returns the cached field rather than looking the table up, so it reflects the last InitClass
    ''' or InitVars call.
    ''' </summary>
    Public ReadOnly Property M_CmmKomonsakiKeiriTantosha() As M_CmmKomonsakiKeiriTantoshaDataTable
        Get
            Return Me.tableM_CmmKomonsakiKeiriTantosha
        End Get
    End Property
    
    ''' <summary>
    ''' Hook the base DataSet calls when the derived class must build its own typed schema. It
    ''' repeats InitClass, but unlike the constructor it attaches no SchemaChanged handler.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base clone builds a new instance of this type with the copied schema. InitVars then
    ''' rebinds the cached table and column fields to the clone's own collections, so the clone's
    ''' typed accessors return the clone's table.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzKomonsakiKeiriTantoshaData = CType(MyBase.Clone,ShzKomonsakiKeiriTantoshaData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Shorthand for InitVars(True), which also refreshes the table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by its fixed name. If it was removed, the indexer yields Nothing and the
    ''' column refresh is skipped. Passing False refreshes only the table field.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_CmmKomonsakiKeiriTantosha = CType(MyBase.Tables("M_CmmKomonsakiKeiriTantosha"),M_CmmKomonsakiKeiriTantoshaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_CmmKomonsakiKeiriTantosha) Is Nothing) Then
                Me.tableM_CmmKomonsakiKeiriTantosha.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' The table is created with its columns and key, then added, and CaseSensitive is set last.
    ''' With EnforceConstraints on, the table's unique key is checked on each add and change. With
    ''' CaseSensitive on, "abc" and "ABC" are different JimushoID values.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzKomonsakiKeiriTantoshaData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_CmmKomonsakiKeiriTantosha = New M_CmmKomonsakiKeiriTantoshaDataTable()
        MyBase.Tables.Add(Me.tableM_CmmKomonsakiKeiriTantosha)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Only removals act. After a table or relation is removed, InitVars re-resolves the cached
    ''' table field by name, so it cannot keep pointing at a table no longer in Tables.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class M_CmmKomonsakiKeiriTantoshaDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_CmmKomonsakiKeiriTantoshaRow)
        ''' <summary>
        ''' Cached DataColumn references. InitClass creates them, and InitVars finds them again by
        ''' name, so the names in both methods must stay identical.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKeiriTantoshaID As Global.System.Data.DataColumn
        
        Private columnKeiriTantoshaName As Global.System.Data.DataColumn
        
        Private columnBushoSection As Global.System.Data.DataColumn
        
        Private columnBushoSubSection As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnNaisenNumber As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Used when the data set builds its schema and by CreateInstance. It fixes the table name
        ''' that the data set's InitVars later looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "M_CmmKomonsakiKeiriTantosha"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes the name, prefix and minimum capacity as given. It takes CaseSensitive, Locale and
        ''' Namespace only where they differ from the source table's DataSet, leaving them inherited
        ''' otherwise. The source must belong to a DataSet, because table.DataSet is read without a
        ''' check. No columns are created here, so the column fields stay Nothing until InitVars
        ''' runs.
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
        
        ''' <summary>
        ''' Column accessors exist only for JimushoID, NaibuID and KeiriTantoshaName, which are the
        ''' ones the row class uses. The other columns are reachable only by name.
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
        
        Public ReadOnly Property KeiriTantoshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriTantoshaName
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, which includes rows in Deleted state that have not been accepted
        ''' yet.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index below 0, or at Count or beyond, makes Rows throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_CmmKomonsakiKeiriTantoshaRow
            Get
                Return CType(Me.Rows(index),M_CmmKomonsakiKeiriTantoshaRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Takes a row made by NewM_CmmKomonsakiKeiriTantoshaRow. Rows.Add throws if JimushoID or
        ''' NaibuID is null, or if the pair already exists; for example, adding ("A", 1) twice fails
        ''' on the second call.
        ''' </summary>
        Public Overloads Sub AddM_CmmKomonsakiKeiriTantoshaRow(ByVal row As M_CmmKomonsakiKeiriTantoshaRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the data set's Clone. The base builds the copy through CreateInstance,
        ''' then InitVars points the column fields at the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_CmmKomonsakiKeiriTantoshaDataTable = CType(MyBase.Clone,M_CmmKomonsakiKeiriTantoshaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base cloning and copying create this typed table instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_CmmKomonsakiKeiriTantoshaDataTable()
        End Function
        
        ''' <summary>
        ''' A name that is not found yields Nothing for that field, and any accessor relying on it
        ''' then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKeiriTantoshaID = MyBase.Columns("KeiriTantoshaID")
            Me.columnKeiriTantoshaName = MyBase.Columns("KeiriTantoshaName")
            Me.columnBushoSection = MyBase.Columns("BushoSection")
            Me.columnBushoSubSection = MyBase.Columns("BushoSubSection")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnNaisenNumber = MyBase.Columns("NaisenNumber")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Columns are added first because the constraint needs existing column objects. The
        ''' constraint is a primary key over JimushoID and NaibuID. With ("A",1) present, ("A",2) is
        ''' accepted and a second ("A",1) is rejected. Because CaseSensitive is on, ("a",1) is a
        ''' distinct key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKeiriTantoshaID = New Global.System.Data.DataColumn("KeiriTantoshaID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeiriTantoshaID)
            Me.columnKeiriTantoshaName = New Global.System.Data.DataColumn("KeiriTantoshaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeiriTantoshaName)
            Me.columnBushoSection = New Global.System.Data.DataColumn("BushoSection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBushoSection)
            Me.columnBushoSubSection = New Global.System.Data.DataColumn("BushoSubSection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBushoSubSection)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnNaisenNumber = New Global.System.Data.DataColumn("NaisenNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaisenNumber)
            ' Stored as a byte array, and no row accessor exposes this column.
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
        ''' NewRow goes through NewRowFromBuilder, so the cast holds. The row stays detached until
        ''' it is added.
        ''' </summary>
        Public Function NewM_CmmKomonsakiKeiriTantoshaRow() As M_CmmKomonsakiKeiriTantoshaRow
            Return CType(Me.NewRow,M_CmmKomonsakiKeiriTantoshaRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow path calls this to produce the typed row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_CmmKomonsakiKeiriTantoshaRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which typed row class it holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_CmmKomonsakiKeiriTantoshaRow)
        End Function
        
        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so a later update
        ''' will not see it as a deletion.
        ''' </summary>
        Public Sub RemoveM_CmmKomonsakiKeiriTantoshaRow(ByVal row As M_CmmKomonsakiKeiriTantoshaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class M_CmmKomonsakiKeiriTantoshaRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached once at construction, so accessors reach the typed column properties without
        ''' casting Table each time.
        ''' </summary>
        Private tableM_CmmKomonsakiKeiriTantosha As M_CmmKomonsakiKeiriTantoshaDataTable
        
        ''' <summary>
        ''' Reached only through NewRowFromBuilder, where Me.Table is already this typed table, so
        ''' the cast is valid.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_CmmKomonsakiKeiriTantosha = CType(Me.Table,M_CmmKomonsakiKeiriTantoshaDataTable)
        End Sub
        
        ''' <summary>
        ''' N-prefixed properties read and write the stored object as is, so DBNull comes back as
        ''' DBNull. The plain twin sends the same value through NullReplace.NStr.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiKeiriTantosha.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiKeiriTantosha.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr and writes the string as given. Each access looks the
        ''' column up by its name.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiKeiriTantosha.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiKeiriTantosha.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiKeiriTantosha.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiKeiriTantosha.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NInt. Writing through this Integer property always stores a
        ''' number, and the column rejects DBNull in any case.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmKomonsakiKeiriTantosha.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiKeiriTantosha.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKeiriTantoshaName() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiKeiriTantosha.KeiriTantoshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiKeiriTantosha.KeiriTantoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiriTantoshaName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiKeiriTantosha.KeiriTantoshaNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiKeiriTantosha.KeiriTantoshaNameColumn.ColumnName) = value
            End Set
        End Property
    End Class
End Class
