Option Strict Off
Option Explicit On

'''<summary>
'''ShzKomonsakiShoriKbnData の型付きデータセット（テーブル M_CmmKomonsakiShoriKbn）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class ShzKomonsakiShoriKbnData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Constant identifier string for this set; it matches the DataSetName assigned in InitClass,
    ''' so both name the set the same way.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzKomonsakiShoriKbnData"
    
    ''' <summary>
    ''' Cached reference to the only table this set builds. InitClass creates it, and InitVars
    ''' re-reads it from Tables by name. It must be refreshed whenever Tables changes, or the typed
    ''' property returns a stale table or Nothing.
    ''' </summary>
    Private tableM_CmmKomonsakiShoriKbn As M_CmmKomonsakiShoriKbnDataTable
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit so the table and its constraint are added as
    ''' one initialization. The handler is attached only after InitClass, so adding the table there
    ''' does not raise SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler serves both the Tables and Relations collections. It acts only on removals,
        ' by re-binding the cached table field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking the table up in Tables. Its value is therefore
    ''' only current if InitVars has run after any clone or table removal.
    ''' </summary>
    Public ReadOnly Property M_CmmKomonsakiShoriKbn() As M_CmmKomonsakiShoriKbnDataTable
        Get
            Return Me.tableM_CmmKomonsakiShoriKbn
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the same schema as the public constructor inside BeginInit and EndInit, but
    ''' attaches no SchemaChanged handler.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' After the base copy, InitVars re-binds the cached table and column fields to the objects
    ''' found in the copy by name. This makes the typed accessors on the clone refer to the clone's
    ''' own table. SchemaSerializationMode is then copied across explicitly.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzKomonsakiShoriKbnData = CType(MyBase.Clone,ShzKomonsakiShoriKbnData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Re-binds both the table field and that table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by its fixed name. If no table has that name, the field becomes Nothing
    ''' and column re-binding is skipped instead of failing. With initTable False, only the table
    ''' field is refreshed.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_CmmKomonsakiShoriKbn = CType(MyBase.Tables("M_CmmKomonsakiShoriKbn"),M_CmmKomonsakiShoriKbnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_CmmKomonsakiShoriKbn) Is Nothing) Then
                Me.tableM_CmmKomonsakiShoriKbn.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' EnforceConstraints True means the table's key and non-null columns are checked as rows are
    ''' added or changed. IncludeSchema writes the schema into serialized output. CaseSensitive is
    ''' set after the table is added; the table also sets its own value in its InitClass.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzKomonsakiShoriKbnData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_CmmKomonsakiShoriKbn = New M_CmmKomonsakiShoriKbnDataTable()
        MyBase.Tables.Add(Me.tableM_CmmKomonsakiShoriKbn)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Only Remove actions are handled. After a table is removed, InitVars sets the cached field to
    ''' whatever table with that name remains, or Nothing. Additions are ignored.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class M_CmmKomonsakiShoriKbnDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_CmmKomonsakiShoriKbnRow)
        ''' <summary>
        ''' Each column field is assigned in two places: InitClass creates the column for a new
        ''' table, and InitVars re-reads it by name after cloning. A new or renamed column must be
        ''' changed in both, using the same name.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnSubSystemID As Global.System.Data.DataColumn
        
        Private columnSubSystemUseFlg As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendo As Global.System.Data.DataColumn
        
        Private columnToJigyoNendo As Global.System.Data.DataColumn
        
        Private columnDataVersion As Global.System.Data.DataColumn
        
        Private columnShorijokyoKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name is set before InitClass, so the columns and constraint are added to a table
        ''' already called M_CmmKomonsakiShoriKbn. That name is also the key the set's InitVars uses
        ''' to find it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "M_CmmKomonsakiShoriKbn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies naming and capacity settings from an existing table. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from the owning DataSet's values, so matching
        ''' values stay inherited. table.DataSet is read unconditionally, so it must not be Nothing.
        ''' No columns are created here, and the column fields stay Nothing until InitVars runs.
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
        
        Public ReadOnly Property SubSystemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubSystemID
            End Get
        End Property
        
        Public ReadOnly Property SubSystemUseFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubSystemUseFlg
            End Get
        End Property
        
        Public ReadOnly Property FromJigyoNendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendo
            End Get
        End Property
        
        Public ReadOnly Property ToJigyoNendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendo
            End Get
        End Property
        
        ''' <summary>
        ''' Returns Rows.Count, which includes rows marked Deleted until changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position. An index outside 0 to Count-1 throws from the Rows
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_CmmKomonsakiShoriKbnRow
            Get
                Return CType(Me.Rows(index),M_CmmKomonsakiShoriKbnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row should come from NewM_CmmKomonsakiShoriKbnRow of this table. While constraints
        ''' are enforced, adding a second row with the same JimushoID, NaibuID and SubSystemID is
        ''' rejected by Constraint1.
        ''' </summary>
        Public Overloads Sub AddM_CmmKomonsakiShoriKbnRow(ByVal row As M_CmmKomonsakiShoriKbnRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the set's Clone. The base copy is re-bound through InitVars so the
        ''' column fields point at the clone's columns, not this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_CmmKomonsakiShoriKbnDataTable = CType(MyBase.Clone,M_CmmKomonsakiShoriKbnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create empty copies of this typed class rather than a plain
        ''' DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_CmmKomonsakiShoriKbnDataTable()
        End Function
        
        ''' <summary>
        ''' Reads each column by name. A name missing from Columns leaves that field Nothing, and
        ''' any row accessor using it would then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnSubSystemID = MyBase.Columns("SubSystemID")
            Me.columnSubSystemUseFlg = MyBase.Columns("SubSystemUseFlg")
            Me.columnFromJigyoNendo = MyBase.Columns("FromJigyoNendo")
            Me.columnToJigyoNendo = MyBase.Columns("ToJigyoNendo")
            Me.columnDataVersion = MyBase.Columns("DataVersion")
            Me.columnShorijokyoKbn = MyBase.Columns("ShorijokyoKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Columns are added in this order, which becomes their order in Columns. JimushoID,
        ''' NaibuID and SubSystemID form the key and are made non-nullable; every other column
        ''' accepts DBNull. Example: with CaseSensitive True, ("A01", 5, "S1") and ("a01", 5, "S1")
        ''' are different keys, but a second ("A01", 5, "S1") raises a constraint error.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnSubSystemID = New Global.System.Data.DataColumn("SubSystemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubSystemID)
            Me.columnSubSystemUseFlg = New Global.System.Data.DataColumn("SubSystemUseFlg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubSystemUseFlg)
            Me.columnFromJigyoNendo = New Global.System.Data.DataColumn("FromJigyoNendo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendo)
            Me.columnToJigyoNendo = New Global.System.Data.DataColumn("ToJigyoNendo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendo)
            Me.columnDataVersion = New Global.System.Data.DataColumn("DataVersion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataVersion)
            Me.columnShorijokyoKbn = New Global.System.Data.DataColumn("ShorijokyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShorijokyoKbn)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The final True makes this unique constraint the table's primary key, so Rows.Find
            ' can locate a row by the three key values.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnSubSystemID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnSubSystemID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast to the typed row holds. The
        ''' row stays detached until it is added.
        ''' </summary>
        Public Function NewM_CmmKomonsakiShoriKbnRow() As M_CmmKomonsakiShoriKbnRow
            Return CType(Me.NewRow,M_CmmKomonsakiShoriKbnRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow and by row loading, so every row of this table is the typed row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_CmmKomonsakiShoriKbnRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_CmmKomonsakiShoriKbnRow)
        End Function
        
        Public Sub RemoveM_CmmKomonsakiShoriKbnRow(ByVal row As M_CmmKomonsakiShoriKbnRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class M_CmmKomonsakiShoriKbnRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached owning table; every accessor reads column names through it.
        ''' </summary>
        Private tableM_CmmKomonsakiShoriKbn As M_CmmKomonsakiShoriKbnDataTable
        
        ''' <summary>
        ''' Captures the owning table once at construction, because each property below depends on
        ''' it.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_CmmKomonsakiShoriKbn = CType(Me.Table,M_CmmKomonsakiShoriKbnDataTable)
        End Sub
        
        ''' <summary>
        ''' The N-prefixed properties read and write the raw cell, so DBNull comes back unchanged
        ''' and can be stored. The unprefixed properties pass the value through NullReplace instead.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShoriKbn.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NStr rather than a direct cast, so unlike FromJigyoNendo this
        ''' getter has no StrongTypingException path of its own.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiShoriKbn.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShoriKbn.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShoriKbn.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Converts through NullReplace.NInt; NNaibuID gives the raw value when DBNull must be told
        ''' apart.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmKomonsakiShoriKbn.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShoriKbn.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NSubSystemID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.SubSystemIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShoriKbn.SubSystemIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SubSystemID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiShoriKbn.SubSystemIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShoriKbn.SubSystemIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Converts through NullReplace.NBool. There is no N-prefixed counterpart, so reading the
        ''' raw value needs the row indexer directly.
        ''' </summary>
        Public Property SubSystemUseFlg() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiShoriKbn.SubSystemUseFlgColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShoriKbn.SubSystemUseFlgColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFromJigyoNendo() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.FromJigyoNendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShoriKbn.FromJigyoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The direct CType throws InvalidCastException when the cell holds DBNull. That exception
        ''' is rethrown as StrongTypingException, with the original attached as its inner exception.
        ''' Callers can test NFromJigyoNendo for DBNull first.
        ''' </summary>
        Public Property FromJigyoNendo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_CmmKomonsakiShoriKbn.FromJigyoNendoColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiShoriKbn' にある列 'FromJigyoNendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShoriKbn.FromJigyoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NToJigyoNendo() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShoriKbn.ToJigyoNendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShoriKbn.ToJigyoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as FromJigyoNendo for the end column. A DBNull cell throws
        ''' StrongTypingException, so read NToJigyoNendo when the value may be empty.
        ''' </summary>
        Public Property ToJigyoNendo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_CmmKomonsakiShoriKbn.ToJigyoNendoColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiShoriKbn' にある列 'ToJigyoNendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShoriKbn.ToJigyoNendoColumn.ColumnName) = value
            End Set
        End Property
    End Class
End Class
