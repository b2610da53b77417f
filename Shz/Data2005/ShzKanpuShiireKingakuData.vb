Option Strict Off
Option Explicit On

'''<summary>
'''ShzKanpuShiireKingakuData の型付きデータセット（テーブル T_ShzKanpuShiireKingaku）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class ShzKanpuShiireKingakuData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, so code that identifies this set
    ''' by the constant agrees with the set's run-time name.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzKanpuShiireKingakuData"
    
    ''' <summary>
    ''' Cached reference to the single table. It is filled by InitClass and re-read by name in
    ''' InitVars, and it becomes Nothing when no table named T_ShzKanpuShiireKingaku is present.
    ''' </summary>
    Private tableT_ShzKanpuShiireKingaku As T_ShzKanpuShiireKingakuDataTable
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, then hooks SchemaChanged to both the Tables
    ''' and Relations collections. The hooks are attached only after the table has been added, so
    ''' that addition never reaches the handler.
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
    ''' Returns the cached field, so it reflects the current Tables collection only because
    ''' SchemaChanged and Clone re-run InitVars.
    ''' </summary>
    Public ReadOnly Property T_ShzKanpuShiireKingaku() As T_ShzKanpuShiireKingakuDataTable
        Get
            Return Me.tableT_ShzKanpuShiireKingaku
        End Get
    End Property
    
    ''' <summary>
    ''' Repeats the constructor's schema setup for this base-class hook without attaching the
    ''' SchemaChanged handler, so later table or relation removals do not refresh the cached field
    ''' on a set built this way.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' After the base Clone copies the schema, InitVars rebinds the copy's cached table field, and
    ''' through it the table's column fields, to the copy's own objects. SchemaSerializationMode is
    ''' then carried across explicitly.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzKanpuShiireKingakuData = CType(MyBase.Clone,ShzKanpuShiireKingakuData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Parameterless form used by Clone and SchemaChanged. It always refreshes the table's column
    ''' fields too.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' A same-named table that is not a T_ShzKanpuShiireKingakuDataTable makes the cast raise
    ''' InvalidCastException. A missing table leaves the field Nothing, and the inner check then
    ''' skips the column refresh.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_ShzKanpuShiireKingaku = CType(MyBase.Tables("T_ShzKanpuShiireKingaku"),T_ShzKanpuShiireKingakuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ShzKanpuShiireKingaku) Is Nothing) Then
                Me.tableT_ShzKanpuShiireKingaku.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Enforced constraints mean the table's primary key is checked as rows are added or changed.
    ''' IncludeSchema makes the schema travel with serialized data.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzKanpuShiireKingakuData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_ShzKanpuShiireKingaku = New T_ShzKanpuShiireKingakuDataTable()
        MyBase.Tables.Add(Me.tableT_ShzKanpuShiireKingaku)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Reacts only to Remove actions, re-reading the cached table so the typed property does not
    ''' keep returning a table that has left the set.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_ShzKanpuShiireKingakuDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzKanpuShiireKingakuRow)
        ''' <summary>
        ''' Column fields from here on are set by InitClass and refreshed by InitVars. Each is
        ''' Nothing when, at the last InitVars, no column of its name existed.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnRenban As Global.System.Data.DataColumn
        
        Private columnKessangaku As Global.System.Data.DataColumn
        
        Private columnKessangakuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireIgai As Global.System.Data.DataColumn
        
        Private columnKazeiShiireIgaiKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiiredaka As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzKanpuShiireKingaku"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies CaseSensitive, Locale and Namespace only where the source table differs from its
        ''' own data set, and copies Prefix and MinimumCapacity always. The source must belong to a
        ''' data set, because table.DataSet is dereferenced without a check.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two culture objects named ja-JP
            ' count as equal and nothing is copied.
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
        ''' Accessors return the cached fields. The row class uses them to find column names, so a
        ''' Nothing field would make the row properties fail with NullReferenceException.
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
        
        Public ReadOnly Property KessangakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessangaku
            End Get
        End Property
        
        Public ReadOnly Property KessangakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessangakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireIgaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireIgai
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireIgaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireIgaiKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiiredakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiiredaka
            End Get
        End Property
        
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted whose changes have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count − 1 raises from Rows. The cast raises InvalidCastException
        ''' if the row at that position is not of the typed row class.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzKanpuShiireKingakuRow
            Get
                Return CType(Me.Rows(index),T_ShzKanpuShiireKingakuRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row must be detached. Rows.Add also checks the primary key on JimushoID, NaibuID and
        ''' Renban, so adding a second row with the same three values raises ConstraintException.
        ''' </summary>
        Public Overloads Sub AddT_ShzKanpuShiireKingakuRow(ByVal row As T_ShzKanpuShiireKingakuRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The base Clone makes the copy through CreateInstance and copies the columns. InitVars
        ''' then points the copy's column fields at its own columns instead of leaving them unset.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzKanpuShiireKingakuDataTable = CType(MyBase.Clone,T_ShzKanpuShiireKingakuDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives the base class a typed instance for Clone and similar copies, so they yield this
        ''' table class rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzKanpuShiireKingakuDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name, so the order of the lines does not matter. A column that
        ''' is not present leaves its field Nothing instead of raising.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnRenban = MyBase.Columns("Renban")
            Me.columnKessangaku = MyBase.Columns("Kessangaku")
            Me.columnKessangakuKbn = MyBase.Columns("KessangakuKbn")
            Me.columnKazeiShiireIgai = MyBase.Columns("KazeiShiireIgai")
            Me.columnKazeiShiireIgaiKbn = MyBase.Columns("KazeiShiireIgaiKbn")
            Me.columnKazeiShiiredaka = MyBase.Columns("KazeiShiiredaka")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Creates the eleven columns in a fixed order, all mapped as XML elements. JimushoID and
        ''' LastUpdateUserID are strings, NaibuID and Renban are Integer, the three amounts are
        ''' Decimal, the two Kbn flags are Boolean, RowVersion is a byte array and LastUpdateTime is
        ''' a Date.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnRenban = New Global.System.Data.DataColumn("Renban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenban)
            Me.columnKessangaku = New Global.System.Data.DataColumn("Kessangaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessangaku)
            Me.columnKessangakuKbn = New Global.System.Data.DataColumn("KessangakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessangakuKbn)
            Me.columnKazeiShiireIgai = New Global.System.Data.DataColumn("KazeiShiireIgai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireIgai)
            Me.columnKazeiShiireIgaiKbn = New Global.System.Data.DataColumn("KazeiShiireIgaiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireIgaiKbn)
            Me.columnKazeiShiiredaka = New Global.System.Data.DataColumn("KazeiShiiredaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiiredaka)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The final True argument makes this unique constraint the table's primary key. For
            ' example, rows ("A01", 1, 1) and ("A01", 1, 2) can coexist, but a second ("A01", 1,
            ' 1) is rejected with ConstraintException while constraints are enforced.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnRenban}, true))
            ' The three key columns refuse DBNull, so a new row must have JimushoID, NaibuID and
            ' Renban set before it is added.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnRenban.AllowDBNull = false
            ' Makes string comparisons case sensitive, so "a01" and "A01" are distinct JimushoID
            ' values and do not collide under the key constraint.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row is detached
        ''' until it is passed to AddT_ShzKanpuShiireKingakuRow.
        ''' </summary>
        Public Function NewT_ShzKanpuShiireKingakuRow() As T_ShzKanpuShiireKingakuRow
            Return CType(Me.NewRow,T_ShzKanpuShiireKingakuRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow, and by loading paths that create rows, so every row in this
        ''' table is of the typed row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzKanpuShiireKingakuRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type the table holds, for example when it creates arrays
        ''' of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzKanpuShiireKingakuRow)
        End Function
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once, so the row leaves the table
        ''' entirely rather than staying behind marked Deleted.
        ''' </summary>
        Public Sub RemoveT_ShzKanpuShiireKingakuRow(ByVal row As T_ShzKanpuShiireKingakuRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class T_ShzKanpuShiireKingakuRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table is cached once at construction. Every property below reaches its column
        ''' name through this field.
        ''' </summary>
        Private tableT_ShzKanpuShiireKingaku As T_ShzKanpuShiireKingakuDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzKanpuShiireKingaku = CType(Me.Table,T_ShzKanpuShiireKingakuDataTable)
        End Sub
        
        ''' <summary>
        ''' N-prefixed properties get and set the raw column value as Object, so a DBNull value
        ''' stays visible to the caller. The matching plain property passes the same raw value
        ''' through a NullReplace helper when reading.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzKanpuShiireKingaku.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads go through NullReplace.NStr on the raw value. Writes store the value unchanged, so
        ''' assigning a duplicate key on a row that is already in the table raises
        ''' ConstraintException.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuShiireKingaku.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzKanpuShiireKingaku.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads go through NullReplace.NInt. Writes go straight to the column, so a change that
        ''' duplicates another row's JimushoID, NaibuID and Renban raises ConstraintException.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzKanpuShiireKingaku.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NRenban() As Object
            Get
                Return Me(Me.tableT_ShzKanpuShiireKingaku.RenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as NaibuID. Renban is the third part of the primary key, so changing it is
        ''' checked against the other rows in the same way.
        ''' </summary>
        Public Property Renban() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzKanpuShiireKingaku.RenbanColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKessangaku() As Object
            Get
                Return Me(Me.tableT_ShzKanpuShiireKingaku.KessangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.KessangakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads pass the raw cell, possibly DBNull, through NullReplace.NDec. Use NKessangaku when
        ''' DBNull must be told apart from a stored number.
        ''' </summary>
        Public Property Kessangaku() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKanpuShiireKingaku.KessangakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.KessangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKessangakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzKanpuShiireKingaku.KessangakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.KessangakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads pass the raw cell through NullReplace.NBool. The column does not refuse DBNull, so
        ''' NKessangakuKbn is the way to see whether a value was ever stored.
        ''' </summary>
        Public Property KessangakuKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKanpuShiireKingaku.KessangakuKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.KessangakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiShiireIgai() As Object
            Get
                Return Me(Me.tableT_ShzKanpuShiireKingaku.KazeiShiireIgaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.KazeiShiireIgaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireIgai() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKanpuShiireKingaku.KazeiShiireIgaiColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.KazeiShiireIgaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiShiireIgaiKbn() As Object
            Get
                Return Me(Me.tableT_ShzKanpuShiireKingaku.KazeiShiireIgaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.KazeiShiireIgaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireIgaiKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKanpuShiireKingaku.KazeiShiireIgaiKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.KazeiShiireIgaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiShiiredaka() As Object
            Get
                Return Me(Me.tableT_ShzKanpuShiireKingaku.KazeiShiiredakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.KazeiShiiredakaColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal pattern as Kessangaku. SetKazeiShiiredakaNull is the way to store DBNull
        ''' through a column reference.
        ''' </summary>
        Public Property KazeiShiiredaka() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKanpuShiireKingaku.KazeiShiiredakaColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.KazeiShiiredakaColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gets and sets the raw cell by column name, so DBNull passes through unchanged.
        ''' </summary>
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzKanpuShiireKingaku.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuShiireKingaku.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writes DBNull through the column object rather than its name. Kessangaku does not refuse
        ''' DBNull, so this succeeds, after which NKessangaku returns DBNull.
        ''' </summary>
        Public Sub SetKessangakuNull()
            Me(Me.tableT_ShzKanpuShiireKingaku.KessangakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Stores DBNull in KazeiShiireIgai. The column was created without an AllowDBNull False
        ''' setting, so the write is accepted.
        ''' </summary>
        Public Sub SetKazeiShiireIgaiNull()
            Me(Me.tableT_ShzKanpuShiireKingaku.KazeiShiireIgaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Stores DBNull in KazeiShiiredaka through the column object. Later raw reads through
        ''' NKazeiShiiredaka return DBNull.
        ''' </summary>
        Public Sub SetKazeiShiiredakaNull()
            Me(Me.tableT_ShzKanpuShiireKingaku.KazeiShiiredakaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
