Option Strict Off
Option Explicit On

'''<summary>
'''ShzKomonsakiBankData の型付きデータセット（テーブル M_CmmKomonsakiBank）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class ShzKomonsakiBankData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Holds the same text as the DataSetName assigned in InitClass, but the two are separate
    ''' literals and neither is derived from the other.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzKomonsakiBankData"
    
    ''' <summary>
    ''' Cached reference to the one table. InitVars refreshes it from Tables by name, so after a
    ''' clone or a removal it points to whatever table named M_CmmKomonsakiBank the set then holds,
    ''' or to Nothing.
    ''' </summary>
    Private tableM_CmmKomonsakiBank As M_CmmKomonsakiBankDataTable
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, then attaches SchemaChanged. The handler is
    ''' attached after InitClass, so the initial Tables.Add in InitClass is never seen by it.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both Tables and Relations. SchemaChanged reacts only to Remove
        ' actions, so additions to either collection leave the cached table field as it is.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field instead of looking in Tables on each call. That is why InitVars
    ''' must run whenever the table collection changes; once the table is removed, this returns
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property M_CmmKomonsakiBank() As M_CmmKomonsakiBankDataTable
        Get
            Return Me.tableM_CmmKomonsakiBank
        End Get
    End Property
    
    ''' <summary>
    ''' Base-class hook for building the typed schema on an already constructed derived set. It runs
    ''' the same InitClass as the constructor, inside its own BeginInit/EndInit pair.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base clone produces a new ShzKomonsakiBankData with a copied schema, but its private
    ''' field is not bound to the copied table. InitVars therefore fetches that table by name, and
    ''' SchemaSerializationMode is copied explicitly afterwards.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzKomonsakiBankData = CType(MyBase.Clone,ShzKomonsakiBankData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Shorthand that rebinds both the table field and the table's own cached column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' With initTable False, only the table reference is refreshed. With True, the table's column
    ''' cache is rebuilt as well, but only when a table of that name exists, so a missing table
    ''' leaves the field Nothing without raising an error. If a table of that name exists but is not
    ''' of the typed class, the CType throws InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_CmmKomonsakiBank = CType(MyBase.Tables("M_CmmKomonsakiBank"),M_CmmKomonsakiBankDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_CmmKomonsakiBank) Is Nothing) Then
                Me.tableM_CmmKomonsakiBank.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Turns on constraint enforcement and case-sensitive comparison. As a result, JimushoID values
    ''' that differ only in letter case, such as "a" and "A", count as different keys. IncludeSchema
    ''' makes serialized copies carry this schema with them.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzKomonsakiBankData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_CmmKomonsakiBank = New M_CmmKomonsakiBankDataTable()
        MyBase.Tables.Add(Me.tableM_CmmKomonsakiBank)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Runs on every change to Tables or Relations, but only a Remove calls InitVars. Removing
    ''' M_CmmKomonsakiBank therefore sets the cached field to Nothing, and the M_CmmKomonsakiBank
    ''' property returns Nothing from then on.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class M_CmmKomonsakiBankDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_CmmKomonsakiBankRow)
        ''' <summary>
        ''' Each column field is set twice over the table's life: by InitClass when the column is
        ''' created, and again by InitVars when the column is looked up by name after a clone.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnBankID As Global.System.Data.DataColumn
        
        Private columnBankName As Global.System.Data.DataColumn
        
        Private columnShitenName As Global.System.Data.DataColumn
        
        Private columnYokinShubetsu As Global.System.Data.DataColumn
        
        Private columnKozaCode As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table before InitClass runs. DataSet.InitVars finds the table only by this
        ''' exact name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "M_CmmKomonsakiBank"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies naming and sizing settings from an existing table; the source must belong to a
        ''' DataSet, because its DataSet's properties are read. CaseSensitive, Locale and Namespace
        ''' are copied only when they differ from the owning set's values, so values the table
        ''' inherited from its set stay inherited. This constructor creates no columns.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture-name strings, so two CultureInfo objects for
            ' the same name, such as "ja-JP", count as equal.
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
        ''' The column accessors hand out the fields set by InitClass or InitVars. Row properties
        ''' read ColumnName through them, so a field left at Nothing makes every row property for
        ''' that column throw NullReferenceException.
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
        
        Public ReadOnly Property BankIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankID
            End Get
        End Property
        
        Public ReadOnly Property BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankName
            End Get
        End Property
        
        Public ReadOnly Property ShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenName
            End Get
        End Property
        
        Public ReadOnly Property YokinShubetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokinShubetsu
            End Get
        End Property
        
        Public ReadOnly Property KozaCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaCode
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the same value as Rows.Count. That count includes rows marked Deleted until
        ''' AcceptChanges removes them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based index into Rows; an index outside 0 to Count-1 raises the exception thrown by
        ''' Rows. The CType succeeds because NewRowFromBuilder creates every row as
        ''' M_CmmKomonsakiBankRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_CmmKomonsakiBankRow
            Get
                Return CType(Me.Rows(index),M_CmmKomonsakiBankRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row should come from NewM_CmmKomonsakiBankRow on this table. Adding it enforces the
        ''' composite key, so adding a second row with JimushoID "J1", NaibuID 7 and BankID 3 when
        ''' one already exists throws ConstraintException.
        ''' </summary>
        Public Overloads Sub AddM_CmmKomonsakiBankRow(ByVal row As M_CmmKomonsakiBankRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The base clone copies structure without rows. InitVars then points the column fields at
        ''' the clone's own columns instead of this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_CmmKomonsakiBankDataTable = CType(MyBase.Clone,M_CmmKomonsakiBankDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base code that builds new tables, such as Clone and Copy, produce this typed class
        ''' rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_CmmKomonsakiBankDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each cached column by name. A name missing from Columns leaves that field
        ''' Nothing instead of raising an error.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnBankID = MyBase.Columns("BankID")
            Me.columnBankName = MyBase.Columns("BankName")
            Me.columnShitenName = MyBase.Columns("ShitenName")
            Me.columnYokinShubetsu = MyBase.Columns("YokinShubetsu")
            Me.columnKozaCode = MyBase.Columns("KozaCode")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' The order of the Add calls fixes the ordinal positions: JimushoID is 0, NaibuID 1,
        ''' BankID 2, and so on through LastUpdateTime at 9. Every column maps as an XML element and
        ''' has no expression.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnBankID = New Global.System.Data.DataColumn("BankID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankID)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
            Me.columnShitenName = New Global.System.Data.DataColumn("ShitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShitenName)
            Me.columnYokinShubetsu = New Global.System.Data.DataColumn("YokinShubetsu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokinShubetsu)
            Me.columnKozaCode = New Global.System.Data.DataColumn("KozaCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaCode)
            ' RowVersion stores a byte array. No typed row property reads it, so it is reached
            ' only through the row's indexer.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The True argument makes this constraint the table's primary key over JimushoID,
            ' NaibuID and BankID. That also lets Rows.Find locate a row from those three values,
            ' given in that order.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnBankID}, true))
            ' The three key columns are marked non-nullable, so a row missing any one of them
            ' cannot be added.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnBankID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Creates a detached typed row with this table's schema, via NewRowFromBuilder. The row
        ''' joins the table only when passed to AddM_CmmKomonsakiBankRow.
        ''' </summary>
        Public Function NewM_CmmKomonsakiBankRow() As M_CmmKomonsakiBankRow
            Return CType(Me.NewRow,M_CmmKomonsakiBankRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow and whenever the base creates rows, so rows in this table are
        ''' built as the typed class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_CmmKomonsakiBankRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base so that typed row arrays can be created.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_CmmKomonsakiBankRow)
        End Function
        
        ''' <summary>
        ''' Removes the row outright. Unlike Delete, it leaves no Deleted row behind for a later
        ''' update to act on.
        ''' </summary>
        Public Sub RemoveM_CmmKomonsakiBankRow(ByVal row As M_CmmKomonsakiBankRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class M_CmmKomonsakiBankRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, captured once at construction from Me.Table. Every property below reads
        ''' its column name through it.
        ''' </summary>
        Private tableM_CmmKomonsakiBank As M_CmmKomonsakiBankDataTable
        
        ''' <summary>
        ''' Rows are built by NewRowFromBuilder, whose table is this typed class, so the cast
        ''' succeeds on that path.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_CmmKomonsakiBank = CType(Me.Table,M_CmmKomonsakiBankDataTable)
        End Sub
        
        ''' <summary>
        ''' Object-typed twin of JimushoID. It returns the raw stored value, DBNull included, and
        ''' stores whatever is assigned without conversion.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiBank.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiBank.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter passes the stored value through NullReplace.NStr instead of casting it, so
        ''' what callers see for DBNull is whatever NStr returns. The setter writes the String as
        ''' given.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiBank.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiBank.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object access to NaibuID, for callers that need to tell DBNull apart from the value
        ''' the Integer property returns.
        ''' </summary>
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiBank.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiBank.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of NaibuID through NullReplace.NInt. On write, the Integer is stored into
        ''' the Integer column.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmKomonsakiBank.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiBank.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object access to BankID. Together with NJimushoID and NNaibuID, it exposes all three
        ''' key parts without conversion.
        ''' </summary>
        Public Property NBankID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiBank.BankIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiBank.BankIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of BankID through NInt. Changing it on a row already in the table changes
        ''' that row's key; if the new key matches another row's key, ConstraintException is thrown,
        ''' unless the row is inside an edit.
        ''' </summary>
        Public Property BankID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmKomonsakiBank.BankIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiBank.BankIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BankName, ShitenName, YokinShubetsu and KozaCode are nullable String columns read
        ''' through NStr, so whether DBNull can be seen here depends on NStr. IsBankNameNull and
        ''' IsKozaCodeNull answer that question for two of these columns.
        ''' </summary>
        Public Property BankName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiBank.BankNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiBank.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiBank.ShitenNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiBank.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinShubetsu() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiBank.YokinShubetsuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiBank.YokinShubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaCode() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiBank.KozaCodeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiBank.KozaCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the stored value through the DataColumn object itself rather than through its
        ''' name.
        ''' </summary>
        Public Function IsBankNameNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiBank.BankNameColumn)
        End Function
        
        Public Function IsKozaCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiBank.KozaCodeColumn)
        End Function
    End Class
End Class
