Option Strict Off
Option Explicit On

'''<summary>
'''ShzKomonsakiShohizeiTodokeInfoData の型付きデータセット（テーブル M_CmmKomonsakiShohizeiTodokeInfo）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class ShzKomonsakiShohizeiTodokeInfoData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Holds the same string that InitClass assigns to DataSetName.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzKomonsakiShohizeiTodokeInfoData"
    
    ''' <summary>
    ''' Single cached table reference. InitClass sets it, InitVars re-reads it by name, and it is
    ''' Nothing once the table has been removed from Tables.
    ''' </summary>
    Private tableM_CmmKomonsakiShohizeiTodokeInfo As M_CmmKomonsakiShohizeiTodokeInfoDataTable
    
    ''' <summary>
    ''' The schema is built inside BeginInit and EndInit. SchemaChanged is wired to both collections
    ''' afterwards, so removals from either re-sync the cached field. The initial Tables.Add runs
    ''' before any handler is attached.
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
    ''' Returns the cached field, which may be Nothing after the table has been removed from Tables.
    ''' </summary>
    Public ReadOnly Property M_CmmKomonsakiShohizeiTodokeInfo() As M_CmmKomonsakiShohizeiTodokeInfoDataTable
        Get
            Return Me.tableM_CmmKomonsakiShohizeiTodokeInfo
        End Get
    End Property
    
    ''' <summary>
    ''' Base DataSet hook for rebuilding the typed schema. Unlike the constructor, it registers no
    ''' SchemaChanged handler.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema without rows. InitVars then ties the cached table and
    ''' column fields to the clone's collections. The serialization mode is copied so the clone
    ''' writes its schema the same way as this instance.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzKomonsakiShohizeiTodokeInfoData = CType(MyBase.Clone,ShzKomonsakiShohizeiTodokeInfoData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' The default refresh also rebinds the table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' With initTable False, only the table field is refreshed, and the table's column fields keep
    ''' whatever they held.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_CmmKomonsakiShohizeiTodokeInfo = CType(MyBase.Tables("M_CmmKomonsakiShohizeiTodokeInfo"),M_CmmKomonsakiShohizeiTodokeInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_CmmKomonsakiShohizeiTodokeInfo) Is Nothing) Then
                Me.tableM_CmmKomonsakiShohizeiTodokeInfo.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' EnforceConstraints True means the table's three-column key is checked on each add and
    ''' change. IncludeSchema writes the schema alongside the data when this set is serialized.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzKomonsakiShohizeiTodokeInfoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_CmmKomonsakiShohizeiTodokeInfo = New M_CmmKomonsakiShohizeiTodokeInfoDataTable()
        MyBase.Tables.Add(Me.tableM_CmmKomonsakiShohizeiTodokeInfo)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Add and Refresh actions are ignored. Only removals can leave the cached field pointing at a
    ''' table no longer in Tables.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class M_CmmKomonsakiShohizeiTodokeInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_CmmKomonsakiShohizeiTodokeInfoRow)
        ''' <summary>
        ''' Column references created in InitClass and found again by name in InitVars, so the names
        ''' in both methods have to stay identical.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnRenban As Global.System.Data.DataColumn
        
        Private columnTodokedeName As Global.System.Data.DataColumn
        
        Private columnTeishutsuDate As Global.System.Data.DataColumn
        
        Private columnTekiyoDate As Global.System.Data.DataColumn
        
        Private columnTantoshaName As Global.System.Data.DataColumn
        
        Private columnKakuninshaName As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name before InitClass so the data set's InitVars can find the table by
        ''' that name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "M_CmmKomonsakiShohizeiTodokeInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Always takes the name, prefix and minimum capacity from the given table. It takes
        ''' CaseSensitive, Locale and Namespace only when they differ from the source's DataSet, so
        ''' otherwise they stay inherited. The source table must be in a DataSet. This path adds no
        ''' columns, so the column fields stay Nothing until InitVars runs.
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
        ''' Accessors exist for every column except RowVersion and LastUpdateTime, which stay
        ''' reachable only by column name.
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
        
        Public ReadOnly Property RenbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenban
            End Get
        End Property
        
        Public ReadOnly Property TodokedeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodokedeName
            End Get
        End Property
        
        Public ReadOnly Property TeishutsuDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuDate
            End Get
        End Property
        
        Public ReadOnly Property TekiyoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoDate
            End Get
        End Property
        
        Public ReadOnly Property TantoshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTantoshaName
            End Get
        End Property
        
        Public ReadOnly Property KakuninshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuninshaName
            End Get
        End Property
        
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Counts everything in Rows, including rows in Deleted state that have not been accepted
        ''' yet.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access. An index below 0, or at Count or beyond, throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_CmmKomonsakiShohizeiTodokeInfoRow
            Get
                Return CType(Me.Rows(index),M_CmmKomonsakiShohizeiTodokeInfoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row must come from this table's NewM_CmmKomonsakiShohizeiTodokeInfoRow. Adding fails
        ''' if JimushoID, NaibuID or Renban is null, or if another row already holds the same three
        ''' values together.
        ''' </summary>
        Public Overloads Sub AddM_CmmKomonsakiShohizeiTodokeInfoRow(ByVal row As M_CmmKomonsakiShohizeiTodokeInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' MyBase.Clone creates the copy through CreateInstance. InitVars then points the column
        ''' fields at the copy's columns instead of leaving them unset.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_CmmKomonsakiShohizeiTodokeInfoDataTable = CType(MyBase.Clone,M_CmmKomonsakiShohizeiTodokeInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies the typed table to base clone and copy operations.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_CmmKomonsakiShohizeiTodokeInfoDataTable()
        End Function
        
        ''' <summary>
        ''' Each lookup by name returns Nothing if the column is not found, and any accessor relying
        ''' on that field then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnRenban = MyBase.Columns("Renban")
            Me.columnTodokedeName = MyBase.Columns("TodokedeName")
            Me.columnTeishutsuDate = MyBase.Columns("TeishutsuDate")
            Me.columnTekiyoDate = MyBase.Columns("TekiyoDate")
            Me.columnTantoshaName = MyBase.Columns("TantoshaName")
            Me.columnKakuninshaName = MyBase.Columns("KakuninshaName")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' All columns are added before the constraint, which references three of them. The
        ''' constraint is the primary key over JimushoID, NaibuID and Renban. With ("A",1,1)
        ''' present, ("A",1,2) and ("B",1,1) are accepted but another ("A",1,1) is rejected. Because
        ''' CaseSensitive is on, ("a",1,1) is also accepted.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnRenban = New Global.System.Data.DataColumn("Renban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenban)
            Me.columnTodokedeName = New Global.System.Data.DataColumn("TodokedeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodokedeName)
            ' The two date columns are the ones whose row getters cast directly instead of going
            ' through the NullReplace helper.
            Me.columnTeishutsuDate = New Global.System.Data.DataColumn("TeishutsuDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuDate)
            Me.columnTekiyoDate = New Global.System.Data.DataColumn("TekiyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoDate)
            Me.columnTantoshaName = New Global.System.Data.DataColumn("TantoshaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTantoshaName)
            Me.columnKakuninshaName = New Global.System.Data.DataColumn("KakuninshaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuninshaName)
            ' Binary RowVersion column with no typed accessor in the row class.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnRenban}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnRenban.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' NewRow builds the row via NewRowFromBuilder, so the cast holds. The row stays detached
        ''' until it is added.
        ''' </summary>
        Public Function NewM_CmmKomonsakiShohizeiTodokeInfoRow() As M_CmmKomonsakiShohizeiTodokeInfoRow
            Return CType(Me.NewRow,M_CmmKomonsakiShohizeiTodokeInfoRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow path calls this to create the typed row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_CmmKomonsakiShohizeiTodokeInfoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which typed row class it holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_CmmKomonsakiShohizeiTodokeInfoRow)
        End Function
        
        ''' <summary>
        ''' Takes the row out of Rows at once instead of marking it Deleted, so a later update will
        ''' not see it as a deletion.
        ''' </summary>
        Public Sub RemoveM_CmmKomonsakiShohizeiTodokeInfoRow(ByVal row As M_CmmKomonsakiShohizeiTodokeInfoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class M_CmmKomonsakiShohizeiTodokeInfoRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table cached once at construction for the column accessors.
        ''' </summary>
        Private tableM_CmmKomonsakiShohizeiTodokeInfo As M_CmmKomonsakiShohizeiTodokeInfoDataTable
        
        ''' <summary>
        ''' Reached only through NewRowFromBuilder, which ensures Me.Table is this typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_CmmKomonsakiShohizeiTodokeInfo = CType(Me.Table,M_CmmKomonsakiShohizeiTodokeInfoDataTable)
        End Sub
        
        ''' <summary>
        ''' Raw get and set, so DBNull is returned and accepted unchanged. JimushoID, by contrast,
        ''' filters its reads through NullReplace.NStr.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw object access to a key column. Because the column disallows nulls, a row holding
        ''' DBNull here cannot be added to the table.
        ''' </summary>
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same raw access for Renban, the third key column, and the same null rule applies.
        ''' </summary>
        Public Property NRenban() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.RenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NInt. The setter stores an Integer, so through this property
        ''' Renban always receives a number.
        ''' </summary>
        Public Property Renban() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.RenbanColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Use IsTodokedeNameNull to tell a stored DBNull apart from whatever NullReplace.NStr
        ''' returns.
        ''' </summary>
        Public Property TodokedeName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.TodokedeNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.TodokedeNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Direct cast, so DBNull raises InvalidCastException, which is rethrown as
        ''' StrongTypingException with the original as inner exception. Check IsTeishutsuDateNull
        ''' first. No N-prefixed twin exists for this column, so reading the raw DBNull needs the
        ''' column name.
        ''' </summary>
        Public Property TeishutsuDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.TeishutsuDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiShohizeiTodokeInfo' にある列 'TeishutsuDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.TeishutsuDateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same cast-and-wrap pattern as TeishutsuDate; guard it with IsTekiyoDateNull.
        ''' </summary>
        Public Property TekiyoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.TekiyoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiShohizeiTodokeInfo' にある列 'TekiyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.TekiyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Use IsTantoshaNameNull to tell a stored DBNull apart from whatever NullReplace.NStr
        ''' returns.
        ''' </summary>
        Public Property TantoshaName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.TantoshaNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.TantoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuninshaName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.KakuninshaNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.KakuninshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The only typed accessor among the update-tracking columns; RowVersion and LastUpdateTime
        ''' have none.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull checks the current value through the column object rather than its name.
        ''' </summary>
        Public Function IsTodokedeNameNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.TodokedeNameColumn)
        End Function
        
        ''' <summary>
        ''' Call this before TeishutsuDate, whose getter throws when this returns True.
        ''' </summary>
        Public Function IsTeishutsuDateNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.TeishutsuDateColumn)
        End Function
        
        Public Function IsTekiyoDateNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.TekiyoDateColumn)
        End Function
        
        Public Function IsTantoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.TantoshaNameColumn)
        End Function
        
        Public Function IsKakuninshaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiShohizeiTodokeInfo.KakuninshaNameColumn)
        End Function
    End Class
End Class
