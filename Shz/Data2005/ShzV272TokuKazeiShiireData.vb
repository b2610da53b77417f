Option Strict Off
Option Explicit On

'''<summary>
'''ShzV272TokuKazeiShiireData の型付きデータセット（テーブル T_ShzV272TokuKazeiShiire）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class ShzV272TokuKazeiShiireData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, so code that compares against
    ''' this constant matches a set built by the parameterless constructor.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzV272TokuKazeiShiireData"
    
    ''' <summary>
    ''' Cached reference to the single table in Tables. InitVars refreshes it by name after Clone or
    ''' a removal, so it becomes Nothing once no table named "T_ShzV272TokuKazeiShiire" remains in
    ''' the collection.
    ''' </summary>
    Private tableT_ShzV272TokuKazeiShiire As T_ShzV272TokuKazeiShiireDataTable
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, then subscribes SchemaChanged to both
    ''' Tables and Relations so that later removals re-sync the cached table field. The handlers are
    ''' attached after InitClass, so the initial Tables.Add inside InitClass does not raise them.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections. SchemaChanged reads only the event's
        ' action, so it does not need to know which collection raised the event.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking in Tables on each call. It reflects a removal
    ''' only because SchemaChanged calls InitVars.
    ''' </summary>
    Public ReadOnly Property T_ShzV272TokuKazeiShiire() As T_ShzV272TokuKazeiShiireDataTable
        Get
            Return Me.tableT_ShzV272TokuKazeiShiire
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the same single-table schema for the base class's own initialisation path. Unlike
    ''' the constructor, it attaches no SchemaChanged handlers.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the structure but not the rows into a new instance of this type.
    ''' InitVars then points the clone's cached table and column fields at the clone's own objects
    ''' instead of this set's. SchemaSerializationMode is copied explicitly so the clone serialises
    ''' its schema the same way.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzV272TokuKazeiShiireData = CType(MyBase.Clone,ShzV272TokuKazeiShiireData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Shorthand for InitVars(True), which rebinds both the table field and that table's column
    ''' fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name. The DataTableCollection indexer returns Nothing for an absent
    ''' name, which is why the nested call is guarded. With initTable False, only the table
    ''' reference is refreshed and the column fields keep whatever they held.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_ShzV272TokuKazeiShiire = CType(MyBase.Tables("T_ShzV272TokuKazeiShiire"),T_ShzV272TokuKazeiShiireDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ShzV272TokuKazeiShiire) Is Nothing) Then
                Me.tableT_ShzV272TokuKazeiShiire.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Fixes the set's name, an empty prefix and IncludeSchema serialisation, then adds the single
    ''' table. CaseSensitive True makes string comparisons case-sensitive, so JimushoID values "a1"
    ''' and "A1" count as different keys.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzV272TokuKazeiShiireData"
        Me.Prefix = ""
        ' With EnforceConstraints True, adding a second row with the same JimushoID and NaibuID
        ' pair throws a ConstraintException at the moment of the add, not later.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_ShzV272TokuKazeiShiire = New T_ShzV272TokuKazeiShiireDataTable()
        ' Adding the table to Tables is what makes it findable by name, which InitVars depends on
        ' after Clone and removals.
        MyBase.Tables.Add(Me.tableT_ShzV272TokuKazeiShiire)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Only Remove actions trigger a rebind; added tables or relations leave the cached field as it
    ''' is. After the table is removed, InitVars sets the field to Nothing, so the
    ''' T_ShzV272TokuKazeiShiire property then returns Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_ShzV272TokuKazeiShiireDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzV272TokuKazeiShiireRow)
        ''' <summary>
        ''' First part of the two-column primary key. It is a non-null String and is compared
        ''' case-sensitively.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Second key column, an Integer that rejects DBNull. Together with JimushoID, each pair
        ''' must be unique within the table.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKingaku1 As Global.System.Data.DataColumn
        
        Private columnKingaku2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Kingaku2Kbn, Kingaku3Kbn, Kingaku5Kbn and Kingaku6Kbn all hold Boolean values. On the
        ''' row class, only Kingaku2Kbn has a typed Boolean property; the others have Object
        ''' accessors.
        ''' </summary>
        Private columnKingaku2Kbn As Global.System.Data.DataColumn
        
        Private columnKingaku3 As Global.System.Data.DataColumn
        
        Private columnKingaku3Kbn As Global.System.Data.DataColumn
        
        Private columnKingaku4 As Global.System.Data.DataColumn
        
        Private columnKingaku5 As Global.System.Data.DataColumn
        
        Private columnKingaku5Kbn As Global.System.Data.DataColumn
        
        Private columnKingaku6 As Global.System.Data.DataColumn
        
        Private columnKingaku6Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Per columns are Decimal, like the Kingaku columns. The three 10Per columns added in
        ''' InitClass have no field here and are reachable only through Columns by name.
        ''' </summary>
        Private columnShisanjotoTaika3Per As Global.System.Data.DataColumn
        
        Private columnShisanjotoTaika4Per As Global.System.Data.DataColumn
        
        Private columnShisanjotoTaika63Per As Global.System.Data.DataColumn
        
        Private columnShiharaiTaika63Per As Global.System.Data.DataColumn
        
        Private columnGokei3Per As Global.System.Data.DataColumn
        
        Private columnGokei4Per As Global.System.Data.DataColumn
        
        Private columnGokei63Per As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RowVersion is a Byte() column with no public column property and no row accessor, so it
        ''' is read only through Columns or the row indexer by name.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LastUpdateTime is a Date column. Like RowVersion, it has no column property and no row
        ''' accessor, while LastUpdateUserID has both.
        ''' </summary>
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Parameterless constructor used by the set's InitClass and by CreateInstance. InitClass
        ''' here creates all 25 columns and the key constraint.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzV272TokuKazeiShiire"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns, so every
        ''' column field stays Nothing until columns exist and InitVars runs. table.DataSet must not
        ''' be Nothing, because each comparison reads it.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the owning set's value. A value equal
            ' to the set's stays unset here and keeps following whichever DataSet this table later
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects for the
            ' same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Column properties return the cached fields that InitVars rebinds by name. A column
        ''' removed from Columns is still returned here until InitVars runs again.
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
        
        Public ReadOnly Property Kingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku1
            End Get
        End Property
        
        Public ReadOnly Property Kingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku2
            End Get
        End Property
        
        Public ReadOnly Property Kingaku2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku2Kbn
            End Get
        End Property
        
        Public ReadOnly Property Kingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku3
            End Get
        End Property
        
        Public ReadOnly Property Kingaku3KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku3Kbn
            End Get
        End Property
        
        Public ReadOnly Property Kingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku4
            End Get
        End Property
        
        Public ReadOnly Property Kingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku5
            End Get
        End Property
        
        Public ReadOnly Property Kingaku5KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku5Kbn
            End Get
        End Property
        
        Public ReadOnly Property Kingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku6
            End Get
        End Property
        
        Public ReadOnly Property Kingaku6KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku6Kbn
            End Get
        End Property
        
        Public ReadOnly Property ShisanjotoTaika3PerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanjotoTaika3Per
            End Get
        End Property
        
        Public ReadOnly Property ShisanjotoTaika4PerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanjotoTaika4Per
            End Get
        End Property
        
        Public ReadOnly Property ShisanjotoTaika63PerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanjotoTaika63Per
            End Get
        End Property
        
        Public ReadOnly Property ShiharaiTaika63PerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaiTaika63Per
            End Get
        End Property
        
        Public ReadOnly Property Gokei3PerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokei3Per
            End Get
        End Property
        
        Public ReadOnly Property Gokei4PerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokei4Per
            End Get
        End Property
        
        Public ReadOnly Property Gokei63PerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokei63Per
            End Get
        End Property
        
        ''' <summary>
        ''' LastUpdateUserIDColumn is the last column property. RowVersion, LastUpdateTime and the
        ''' three 10Per columns have no property and are reached through Columns by name.
        ''' </summary>
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, so it includes rows marked Deleted that are still held in Rows until
        ''' AcceptChanges removes them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows directly, so an index outside 0 to Count - 1 throws from the collection.
        ''' Rows created by this table come from NewRowFromBuilder, so they are of the typed row
        ''' class the cast expects.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzV272TokuKazeiShiireRow
            Get
                Return CType(Me.Rows(index),T_ShzV272TokuKazeiShiireRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row must be a detached row made by this same table. The add checks the non-null and
        ''' unique key rules, so a missing JimushoID or NaibuID, or a repeated pair, throws and
        ''' leaves the row detached.
        ''' </summary>
        Public Overloads Sub AddT_ShzV272TokuKazeiShiireRow(ByVal row As T_ShzV272TokuKazeiShiireRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The base Clone builds a new table through CreateInstance and copies the schema onto it.
        ''' InitVars then rebinds the column fields by name so they refer to the clone's columns
        ''' rather than this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzV272TokuKazeiShiireDataTable = CType(MyBase.Clone,T_ShzV272TokuKazeiShiireDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returns a typed table so that base operations needing a fresh instance, such as Clone,
        ''' produce this class rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzV272TokuKazeiShiireDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each cached column field by its column name. The string indexer returns Nothing
        ''' for an absent name, so a renamed or dropped column leaves its field Nothing, and the
        ''' matching Column property then returns Nothing. The three 10Per columns are not looked up
        ''' because they have no fields.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKingaku1 = MyBase.Columns("Kingaku1")
            Me.columnKingaku2 = MyBase.Columns("Kingaku2")
            Me.columnKingaku2Kbn = MyBase.Columns("Kingaku2Kbn")
            Me.columnKingaku3 = MyBase.Columns("Kingaku3")
            Me.columnKingaku3Kbn = MyBase.Columns("Kingaku3Kbn")
            Me.columnKingaku4 = MyBase.Columns("Kingaku4")
            Me.columnKingaku5 = MyBase.Columns("Kingaku5")
            Me.columnKingaku5Kbn = MyBase.Columns("Kingaku5Kbn")
            Me.columnKingaku6 = MyBase.Columns("Kingaku6")
            Me.columnKingaku6Kbn = MyBase.Columns("Kingaku6Kbn")
            Me.columnShisanjotoTaika3Per = MyBase.Columns("ShisanjotoTaika3Per")
            Me.columnShisanjotoTaika4Per = MyBase.Columns("ShisanjotoTaika4Per")
            Me.columnShisanjotoTaika63Per = MyBase.Columns("ShisanjotoTaika63Per")
            Me.columnShiharaiTaika63Per = MyBase.Columns("ShiharaiTaika63Per")
            Me.columnGokei3Per = MyBase.Columns("Gokei3Per")
            Me.columnGokei4Per = MyBase.Columns("Gokei4Per")
            Me.columnGokei63Per = MyBase.Columns("Gokei63Per")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' The order of the adds fixes the ordinals: JimushoID is 0, NaibuID 1, Kingaku1 2, and so
        ''' on up to LastUpdateTime at 24, 25 columns in all. Positional access such as ItemArray,
        ''' or Rows.Add with an Object array, follows this order, so inserting a column shifts every
        ''' later position.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element writes each column as an XML element when the set is serialised.
            ' The Nothing expression argument means each column stores plain values rather than
            ' computed ones.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKingaku1 = New Global.System.Data.DataColumn("Kingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku1)
            Me.columnKingaku2 = New Global.System.Data.DataColumn("Kingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku2)
            Me.columnKingaku2Kbn = New Global.System.Data.DataColumn("Kingaku2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku2Kbn)
            Me.columnKingaku3 = New Global.System.Data.DataColumn("Kingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku3)
            Me.columnKingaku3Kbn = New Global.System.Data.DataColumn("Kingaku3Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku3Kbn)
            Me.columnKingaku4 = New Global.System.Data.DataColumn("Kingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku4)
            Me.columnKingaku5 = New Global.System.Data.DataColumn("Kingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku5)
            Me.columnKingaku5Kbn = New Global.System.Data.DataColumn("Kingaku5Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku5Kbn)
            Me.columnKingaku6 = New Global.System.Data.DataColumn("Kingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku6)
            Me.columnKingaku6Kbn = New Global.System.Data.DataColumn("Kingaku6Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku6Kbn)
            Me.columnShisanjotoTaika3Per = New Global.System.Data.DataColumn("ShisanjotoTaika3Per", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanjotoTaika3Per)
            Me.columnShisanjotoTaika4Per = New Global.System.Data.DataColumn("ShisanjotoTaika4Per", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanjotoTaika4Per)
            Me.columnShisanjotoTaika63Per = New Global.System.Data.DataColumn("ShisanjotoTaika63Per", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanjotoTaika63Per)
            Me.columnShiharaiTaika63Per = New Global.System.Data.DataColumn("ShiharaiTaika63Per", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiTaika63Per)
            Me.columnGokei3Per = New Global.System.Data.DataColumn("Gokei3Per", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokei3Per)
            Me.columnGokei4Per = New Global.System.Data.DataColumn("Gokei4Per", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokei4Per)
            Me.columnGokei63Per = New Global.System.Data.DataColumn("Gokei63Per", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokei63Per)
            ' These three Decimal columns are part of the schema but are added without fields, so
            ' they are read and written only by name, for example row("Gokei10Per").
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ShisanjotoTaika10Per", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ShiharaiTaika10Per", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Gokei10Per", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The True argument makes this unique constraint the table's PrimaryKey, so Rows.Find
            ' with a JimushoID and NaibuID pair can locate rows, and a repeated pair is rejected
            ' on add or change. For example, ("A", 1) and ("A", 2) may coexist, but a second ("A",
            ' 1) throws.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' Both key columns reject DBNull, so a new row must have both values set before it is
            ' added.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            ' Set explicitly on the table, so the table stays case-sensitive even if the owning
            ' set's CaseSensitive later changes.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' NewRow routes through NewRowFromBuilder, so the result is a detached typed row with
        ''' every column DBNull until assigned. The row joins the table only through
        ''' AddT_ShzV272TokuKazeiShiireRow or Rows.Add.
        ''' </summary>
        Public Function NewT_ShzV272TokuKazeiShiireRow() As T_ShzV272TokuKazeiShiireRow
            Return CType(Me.NewRow,T_ShzV272TokuKazeiShiireRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it creates a row, including for NewRow, Rows.Add
        ''' with values, and loading. This is why every row in this table is of the typed class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzV272TokuKazeiShiireRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzV272TokuKazeiShiireRow)
        End Function
        
        ''' <summary>
        ''' Rows.Remove takes the row out completely instead of marking it Deleted, so a later
        ''' adapter update sends no delete for it. The row's Delete method is the route that keeps a
        ''' Deleted row for an update.
        ''' </summary>
        Public Sub RemoveT_ShzV272TokuKazeiShiireRow(ByVal row As T_ShzV272TokuKazeiShiireRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class T_ShzV272TokuKazeiShiireRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached owning table, which every accessor uses to find its column's name.
        ''' </summary>
        Private tableT_ShzV272TokuKazeiShiire As T_ShzV272TokuKazeiShiireDataTable
        
        ''' <summary>
        ''' Called from NewRowFromBuilder. The builder already links the row to its table, so the
        ''' cast of Me.Table succeeds and the field is set once for the row's life.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzV272TokuKazeiShiire = CType(Me.Table,T_ShzV272TokuKazeiShiireDataTable)
        End Sub
        
        ''' <summary>
        ''' N-prefixed properties read and write the raw field value as Object. The getter returns
        ''' DBNull.Value when the field is empty, and the setter is the way to store DBNull. Values
        ''' are converted to the column type on assignment, so "12" is accepted by an Integer column
        ''' while "abc" throws ArgumentException.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                ' Each access looks the column up by its current ColumnName through the cached
                ' column field, so the accessor follows a rename as long as the field still refers
                ' to that column.
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed getter passes the raw value through NullReplace.NStr, so what comes back for
        ''' DBNull depends on that helper rather than on a cast. The setter always writes to the
        ''' column.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272TokuKazeiShiire.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through NullReplace.NInt. An Integer argument can never be Nothing, so this setter
        ''' always stores a number, and storing DBNull goes through NNaibuID.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzV272TokuKazeiShiire.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKingaku1() As Object
            Get
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Decimal column pairs this typed accessor, read through NullReplace.NDec, with an
        ''' N-prefixed Object accessor. Use NKingaku1 to tell an empty field from a stored amount,
        ''' since the typed getter's result for DBNull comes from the helper.
        ''' </summary>
        Public Property Kingaku1() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku1Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKingaku2() As Object
            Get
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku2() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku2Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKingaku2Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read through NullReplace.NBool. This is the only Kbn column with a Boolean-typed row
        ''' property.
        ''' </summary>
        Public Property Kingaku2Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku2KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKingaku3() As Object
            Get
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku3() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku3Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kingaku3Kbn has only this Object accessor, so callers receive the stored Boolean or
        ''' DBNull.Value and convert it themselves.
        ''' </summary>
        Public Property NKingaku3Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku3KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku3KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKingaku4() As Object
            Get
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku4() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku4Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKingaku5() As Object
            Get
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku5() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku5Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with Kingaku3Kbn, Kingaku5Kbn is exposed only as Object, with no NullReplace
        ''' conversion.
        ''' </summary>
        Public Property NKingaku5Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku5KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKingaku6() As Object
            Get
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku6() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku6Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku6Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kingaku6Kbn likewise has only the raw Object accessor, even though a typed Kingaku6
        ''' amount property exists beside it.
        ''' </summary>
        Public Property NKingaku6Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku6KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Kingaku6KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ShisanjotoTaika and ShiharaiTaika properties follow the same pattern of a raw Object
        ''' accessor plus a typed Decimal accessor. Shisanjoto has 3Per, 4Per and 63Per variants,
        ''' and Shiharai has only 63Per.
        ''' </summary>
        Public Property NShisanjotoTaika3Per() As Object
            Get
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.ShisanjotoTaika3PerColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.ShisanjotoTaika3PerColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShisanjotoTaika3Per() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272TokuKazeiShiire.ShisanjotoTaika3PerColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.ShisanjotoTaika3PerColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShisanjotoTaika4Per() As Object
            Get
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.ShisanjotoTaika4PerColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.ShisanjotoTaika4PerColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShisanjotoTaika4Per() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272TokuKazeiShiire.ShisanjotoTaika4PerColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.ShisanjotoTaika4PerColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShisanjotoTaika63Per() As Object
            Get
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.ShisanjotoTaika63PerColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.ShisanjotoTaika63PerColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShisanjotoTaika63Per() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272TokuKazeiShiire.ShisanjotoTaika63PerColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.ShisanjotoTaika63PerColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShiharaiTaika63Per() As Object
            Get
                Return Me(Me.tableT_ShzV272TokuKazeiShiire.ShiharaiTaika63PerColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.ShiharaiTaika63PerColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiTaika63Per() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272TokuKazeiShiire.ShiharaiTaika63PerColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.ShiharaiTaika63PerColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gokei3Per, Gokei4Per and Gokei63Per have only typed Decimal accessors. Writing DBNull
        ''' into them goes through the row indexer with the column name.
        ''' </summary>
        Public Property Gokei3Per() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272TokuKazeiShiire.Gokei3PerColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Gokei3PerColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Gokei4Per() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272TokuKazeiShiire.Gokei4PerColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Gokei4PerColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Gokei63Per() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272TokuKazeiShiire.Gokei63PerColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.Gokei63PerColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LastUpdateUserID has only the typed String accessor, read through NullReplace.NStr.
        ''' RowVersion and LastUpdateTime have no row accessor and are reached by name.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272TokuKazeiShiire.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272TokuKazeiShiire.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
    End Class
End Class
