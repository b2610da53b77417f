Option Strict Off
Option Explicit On

'''<summary>
'''ShzShokuinInfoData の型付きデータセット（テーブル M_CmmShokuinInfo）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class ShzShokuinInfoData
    Inherits Global.System.Data.DataSet
    Public Const TypeDataSetId As String = "ShzShokuinInfoData"
    
    Private tableM_CmmShokuinInfo As M_CmmShokuinInfoDataTable
    
    ''' <summary>
    ''' The table is built and added inside the BeginInit/EndInit bracket, and the schema handler is
    ''' attached only afterwards, so adding the table during construction never reaches
    ''' SchemaChanged and only later changes to Tables or Relations do.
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
    ''' Returns the cached field rather than looking the table up by name. After the table is
    ''' removed from Tables, SchemaChanged rebinds this field and it becomes Nothing.
    ''' </summary>
    Public ReadOnly Property M_CmmShokuinInfo() As M_CmmShokuinInfoDataTable
        Get
            Return Me.tableM_CmmShokuinInfo
        End Get
    End Property
    
    ''' <summary>
    ''' The base DataSet calls this hook instead of the public constructor. It builds the same
    ''' schema but attaches no SchemaChanged handler.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone produces a new instance with a copied schema, but its cached table and column
    ''' fields still point nowhere. InitVars rebinds them by name, and SchemaSerializationMode is
    ''' copied explicitly.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzShokuinInfoData = CType(MyBase.Clone,ShzShokuinInfoData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' The parameterless form also rebinds the table's own column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name, so a missing table leaves the field Nothing. The null check
    ''' keeps the table-level rebind from running in that case. Passing False refreshes only the
    ''' dataset's table field and leaves column fields as they are.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_CmmShokuinInfo = CType(MyBase.Tables("M_CmmShokuinInfo"),M_CmmShokuinInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_CmmShokuinInfo) Is Nothing) Then
                Me.tableM_CmmShokuinInfo.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' EnforceConstraints is True, so the table's unique key is checked whenever rows are added or
    ''' changed. CaseSensitive is set after the table joins the set, so the table inherits it and
    ''' key comparisons treat "a01" and "A01" as different values.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzShokuinInfoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_CmmShokuinInfo = New M_CmmShokuinInfoDataTable()
        MyBase.Tables.Add(Me.tableM_CmmShokuinInfo)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Only removals trigger a rebind. Additions are ignored because the field already points at
    ''' the table built in InitClass.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class M_CmmShokuinInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_CmmShokuinInfoRow)
        ''' <summary>
        ''' Cached column references. InitClass creates them on construction, and InitVars rebinds
        ''' them by name after cloning.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnShokuinNumber As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnZeirishiKbn As Global.System.Data.DataColumn
        
        Private columnShokuinName As Global.System.Data.DataColumn
        
        Private columnBirthDay As Global.System.Data.DataColumn
        
        Private columnSeibetsu As Global.System.Data.DataColumn
        
        Private columnZipCode As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnKeitaiTel As Global.System.Data.DataColumn
        
        Private columnMailAddress As Global.System.Data.DataColumn
        
        Private columnSaiyoDate As Global.System.Data.DataColumn
        
        Private columnTaishokuDate As Global.System.Data.DataColumn
        
        Private columnTekiyo As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A standalone table builds all eighteen columns and the composite key itself. Its name
        ''' must stay "M_CmmShokuinInfo", because the dataset's InitVars finds it by that name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "M_CmmShokuinInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only the settings that differ from the owning DataSet, so matching ones keep
        ''' being inherited. It reads table.DataSet, so the source table must belong to a DataSet.
        ''' It adds no columns.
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
        ''' Only three columns have public accessors here. The rest are reachable only through
        ''' Columns by name.
        ''' </summary>
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        Public ReadOnly Property ShokuinNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokuinNumber
            End Get
        End Property
        
        Public ReadOnly Property ShokuinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokuinName
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows in the Deleted state.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position to the typed row. An index outside 0 to Count-1
        ''' throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_CmmShokuinInfoRow
            Get
                Return CType(Me.Rows(index),M_CmmShokuinInfoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adding a row whose JimushoID or ShokuinNumber is null, or whose pair duplicates an
        ''' existing row, throws because the key constraint is enforced.
        ''' </summary>
        Public Overloads Sub AddM_CmmShokuinInfoRow(ByVal row As M_CmmShokuinInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' As with the dataset, the copy's column fields must be rebound to its own columns before
        ''' use.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_CmmShokuinInfoDataTable = CType(MyBase.Clone,M_CmmShokuinInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create this typed table, rather than a plain DataTable, when it
        ''' clones or copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_CmmShokuinInfoDataTable()
        End Function
        
        ''' <summary>
        ''' Each lookup yields Nothing for a column absent from Columns. Accessors then fail only
        ''' when that column is actually used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnShokuinNumber = MyBase.Columns("ShokuinNumber")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnZeirishiKbn = MyBase.Columns("ZeirishiKbn")
            Me.columnShokuinName = MyBase.Columns("ShokuinName")
            Me.columnBirthDay = MyBase.Columns("BirthDay")
            Me.columnSeibetsu = MyBase.Columns("Seibetsu")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnKeitaiTel = MyBase.Columns("KeitaiTel")
            Me.columnMailAddress = MyBase.Columns("MailAddress")
            Me.columnSaiyoDate = MyBase.Columns("SaiyoDate")
            Me.columnTaishokuDate = MyBase.Columns("TaishokuDate")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Columns are typed as follows: ZeirishiKbn is Boolean, BirthDay, SaiyoDate, TaishokuDate
        ''' and LastUpdateTime are Date, RowVersion is a byte array, and the rest are String.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnShokuinNumber = New Global.System.Data.DataColumn("ShokuinNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokuinNumber)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnZeirishiKbn = New Global.System.Data.DataColumn("ZeirishiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeirishiKbn)
            Me.columnShokuinName = New Global.System.Data.DataColumn("ShokuinName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokuinName)
            Me.columnBirthDay = New Global.System.Data.DataColumn("BirthDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthDay)
            Me.columnSeibetsu = New Global.System.Data.DataColumn("Seibetsu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeibetsu)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnKeitaiTel = New Global.System.Data.DataColumn("KeitaiTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeitaiTel)
            Me.columnMailAddress = New Global.System.Data.DataColumn("MailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailAddress)
            Me.columnSaiyoDate = New Global.System.Data.DataColumn("SaiyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaiyoDate)
            Me.columnTaishokuDate = New Global.System.Data.DataColumn("TaishokuDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaishokuDate)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' Composite primary key (the True argument) on JimushoID plus ShokuinNumber. For
            ' example, rows ("J1","001") and ("J1","002") coexist, but a second ("J1","001") is
            ' rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnShokuinNumber}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnShokuinNumber.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' The base NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row
        ''' stays detached until it is passed to AddM_CmmShokuinInfoRow.
        ''' </summary>
        Public Function NewM_CmmShokuinInfoRow() As M_CmmShokuinInfoRow
            Return CType(Me.NewRow,M_CmmShokuinInfoRow)
        End Function
        
        ''' <summary>
        ''' The base class calls this for every row it materialises, so all rows in this table are
        ''' M_CmmShokuinInfoRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_CmmShokuinInfoRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_CmmShokuinInfoRow)
        End Function
        
        ''' <summary>
        ''' Rows.Remove drops the row at once instead of marking it Deleted, so no deletion is left
        ''' for a later update to pick up.
        ''' </summary>
        Public Sub RemoveM_CmmShokuinInfoRow(ByVal row As M_CmmShokuinInfoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class M_CmmShokuinInfoRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table is captured at construction so that accessors can reach its typed
        ''' column properties.
        ''' </summary>
        Private tableM_CmmShokuinInfo As M_CmmShokuinInfoDataTable
        
        ''' <summary>
        ''' Table is already set by the builder here, so the cast yields this typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_CmmShokuinInfo = CType(Me.Table,M_CmmShokuinInfoDataTable)
        End Sub
        
        ''' <summary>
        ''' Raw value with no conversion, so a null column comes back as DBNull. Use this where a
        ''' missing value must be told apart from text.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_CmmShokuinInfo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmShokuinInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read through the NStr helper rather than cast directly. The setter writes the string
        ''' straight into the key column.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmShokuinInfo.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmShokuinInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw counterpart of ShokuinNumber, returning the stored object unchanged.
        ''' </summary>
        Public Property NShokuinNumber() As Object
            Get
                Return Me(Me.tableM_CmmShokuinInfo.ShokuinNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmShokuinInfo.ShokuinNumberColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read through NStr like JimushoID. Together with JimushoID it forms the primary key, so
        ''' assigning a pair already in use throws while constraints are enforced.
        ''' </summary>
        Public Property ShokuinNumber() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmShokuinInfo.ShokuinNumberColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmShokuinInfo.ShokuinNumberColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No raw variant exists for this column. Callers that need to tell a null name apart
        ''' should check IsShokuinNameNull first.
        ''' </summary>
        Public Property ShokuinName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmShokuinInfo.ShokuinNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmShokuinInfo.ShokuinNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks the stored value by column object rather than by name, so it does not pass
        ''' through NStr.
        ''' </summary>
        Public Function IsShokuinNameNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmShokuinInfo.ShokuinNameColumn)
        End Function
    End Class
End Class
