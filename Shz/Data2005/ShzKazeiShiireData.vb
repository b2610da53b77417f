Option Strict Off
Option Explicit On

'''<summary>
'''ShzKazeiShiireData の型付きデータセット（テーブル T_ShzKazeiShiire）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class ShzKazeiShiireData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Kept identical to the DataSetName that InitClass assigns.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzKazeiShiireData"
    
    ''' <summary>
    ''' Holds the set's one table. InitClass creates it, and InitVars re-reads it by name after a
    ''' clone or a removal. The T_ShzKazeiShiire property hands it out and returns Nothing once the
    ''' table has been removed from Tables.
    ''' </summary>
    Private tableT_ShzKazeiShiire As T_ShzKazeiShiireDataTable
    
    ''' <summary>
    ''' The schema is built between BeginInit and EndInit. The SchemaChanged handler is attached to
    ''' Tables and Relations afterwards, so the Add inside InitClass is not observed and only later
    ''' removals trigger a re-cache.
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
    ''' Returns the cached field, not a fresh lookup by name, so its value is whatever the last
    ''' InitClass or InitVars call left.
    ''' </summary>
    Public ReadOnly Property T_ShzKazeiShiire() As T_ShzKazeiShiireDataTable
        Get
            Return Me.tableT_ShzKazeiShiire
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the schema through InitClass as the constructor does, but attaches no
    ''' CollectionChanged handlers. Removals on an instance set up this way leave the cached table
    ''' field unchanged.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base clone copies the schema without rows. InitVars then runs on the copy, so its table
    ''' field and that table's 31 column fields point at the copy's own objects.
    ''' SchemaSerializationMode is copied across explicitly.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzKazeiShiireData = CType(MyBase.Clone,ShzKazeiShiireData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Default overload: refreshes the table field and, through the table's InitVars, all of its
    ''' column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by its literal name. If that table is gone, the field becomes Nothing and
    ''' the column refresh is skipped. Passing False refreshes only the table field, and the column
    ''' fields keep whatever they held.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_ShzKazeiShiire = CType(MyBase.Tables("T_ShzKazeiShiire"),T_ShzKazeiShiireDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ShzKazeiShiire) Is Nothing) Then
                Me.tableT_ShzKazeiShiire.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' With EnforceConstraints True, the JimushoID/NaibuID key and the non-null rules apply on each
    ''' Add and on each change to a key cell. With CaseSensitive True, "J01" and "j01" count as
    ''' different keys.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzKazeiShiireData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization carry the table and column definitions along with the
        ' row data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_ShzKazeiShiire = New T_ShzKazeiShiireDataTable()
        MyBase.Tables.Add(Me.tableT_ShzKazeiShiire)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Only Remove actions matter; additions are ignored. A removal from Tables or Relations
    ''' re-runs InitVars so that the table field cannot go on pointing at a table that has left the
    ''' set.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_ShzKazeiShiireDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzKazeiShiireRow)
        ''' <summary>
        ''' Each column field is assigned by InitClass on a new table or by InitVars after cloning.
        ''' The copy constructor assigns none of them, so column properties return Nothing on such a
        ''' table until InitVars has run.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The amount columns numbered 1 to 17 are all Decimal. Amounts 1, 2, 4, 5, 7 and 8 each
        ''' have a Boolean partner named with a Kbn suffix; amounts 3, 6 and 9 to 17 have none.
        ''' </summary>
        Private columnKazeiShiireKingaku1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A Kbn column is stored as Boolean. Its row getter reads it through NullReplace.NBool,
        ''' and its raw accessor returns DBNull when it was never set.
        ''' </summary>
        Private columnKazeiShiireKingaku1Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku4 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku4Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku5 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku5Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku6 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku7 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku7Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku8 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku8Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku9 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The only String column among the amounts. It sits between amount 9 and amount 10 in
        ''' column order, so ordinal positions after it are shifted by one.
        ''' </summary>
        Private columnKazeiShiireShotokuName As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku10 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku11 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku12 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku13 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku14 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku15 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku16 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Karibarai and 16Zeikomi are further Decimal columns outside the numbered series.
        ''' Karibarai is one of the five columns that get an IsNull/SetNull pair on the row.
        ''' </summary>
        Private columnKazeiShiireKaribarai As Global.System.Data.DataColumn
        
        Private columnKazeiShiire16Zeikomi As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku17 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RowVersion holds a Byte array, and LastUpdateTime holds a Date. Neither has a column
        ''' property or row accessor, unlike LastUpdateUserID, so they are reached only through
        ''' Columns or the row indexer by name.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Full constructor, and the one CreateInstance calls. It names the table, then builds all
        ''' 31 columns and the two-column key, so every instance made by the base class starts with
        ''' the same schema.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzKazeiShiire"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings and builds no columns. CaseSensitive, Locale and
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
        
        ''' <summary>
        ''' Column properties return the cached field. After InitVars runs on a table that lacks the
        ''' named column, they return Nothing, and the row accessors that rely on them then fail.
        ''' </summary>
        Public ReadOnly Property KazeiShiireKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku1
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku1Kbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku2
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku2Kbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku4
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku4KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku4Kbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku5
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku5KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku5Kbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku6
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku7
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku7KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku7Kbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku8
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku8KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku8Kbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku9
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireShotokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireShotokuName
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku10
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku11
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku12
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku13
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku14
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku15
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku16
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKaribaraiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKaribarai
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiire16ZeikomiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiire16Zeikomi
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku17
            End Get
        End Property
        
        ''' <summary>
        ''' LastUpdateUserID is the only audit column with a column property. The row's
        ''' NLastUpdateUserID and LastUpdateUserID accessors depend on it.
        ''' </summary>
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Counts Rows, so rows marked Deleted but not yet accepted are still included. Detached
        ''' rows from NewT_ShzKazeiShiireRow are not.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' A positional index into Rows, not a key lookup, and an index outside 0 to Count-1 raises
        ''' IndexOutOfRangeException. Because the key is (JimushoID, NaibuID), a lookup by key goes
        ''' through Rows.Find with both values.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzKazeiShiireRow
            Get
                Return CType(Me.Rows(index),T_ShzKazeiShiireRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Add checks that both key columns are set and that the pair is new. With ("J01",7)
        ''' present, adding another ("J01",7) throws ConstraintException, while ("J01",8) is
        ''' accepted. The row must have been made by this table's NewT_ShzKazeiShiireRow.
        ''' </summary>
        Public Overloads Sub AddT_ShzKazeiShiireRow(ByVal row As T_ShzKazeiShiireRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' After the base clone, InitVars binds the copy's column fields to the copy's own columns,
        ''' so typed accessors on cloned rows read the clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzKazeiShiireDataTable = CType(MyBase.Clone,T_ShzKazeiShiireDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class creates empty tables through this during Clone and Copy. Returning this
        ''' class keeps the resulting rows typed as T_ShzKazeiShiireRow.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzKazeiShiireDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds all 31 fields by exact column name. A name that no longer exists leaves its
        ''' field Nothing, and a typed row accessor on that column then throws
        ''' NullReferenceException.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKazeiShiireKingaku1 = MyBase.Columns("KazeiShiireKingaku1")
            Me.columnKazeiShiireKingaku1Kbn = MyBase.Columns("KazeiShiireKingaku1Kbn")
            Me.columnKazeiShiireKingaku2 = MyBase.Columns("KazeiShiireKingaku2")
            Me.columnKazeiShiireKingaku2Kbn = MyBase.Columns("KazeiShiireKingaku2Kbn")
            Me.columnKazeiShiireKingaku3 = MyBase.Columns("KazeiShiireKingaku3")
            Me.columnKazeiShiireKingaku4 = MyBase.Columns("KazeiShiireKingaku4")
            Me.columnKazeiShiireKingaku4Kbn = MyBase.Columns("KazeiShiireKingaku4Kbn")
            Me.columnKazeiShiireKingaku5 = MyBase.Columns("KazeiShiireKingaku5")
            Me.columnKazeiShiireKingaku5Kbn = MyBase.Columns("KazeiShiireKingaku5Kbn")
            Me.columnKazeiShiireKingaku6 = MyBase.Columns("KazeiShiireKingaku6")
            Me.columnKazeiShiireKingaku7 = MyBase.Columns("KazeiShiireKingaku7")
            Me.columnKazeiShiireKingaku7Kbn = MyBase.Columns("KazeiShiireKingaku7Kbn")
            Me.columnKazeiShiireKingaku8 = MyBase.Columns("KazeiShiireKingaku8")
            Me.columnKazeiShiireKingaku8Kbn = MyBase.Columns("KazeiShiireKingaku8Kbn")
            Me.columnKazeiShiireKingaku9 = MyBase.Columns("KazeiShiireKingaku9")
            Me.columnKazeiShiireShotokuName = MyBase.Columns("KazeiShiireShotokuName")
            Me.columnKazeiShiireKingaku10 = MyBase.Columns("KazeiShiireKingaku10")
            Me.columnKazeiShiireKingaku11 = MyBase.Columns("KazeiShiireKingaku11")
            Me.columnKazeiShiireKingaku12 = MyBase.Columns("KazeiShiireKingaku12")
            Me.columnKazeiShiireKingaku13 = MyBase.Columns("KazeiShiireKingaku13")
            Me.columnKazeiShiireKingaku14 = MyBase.Columns("KazeiShiireKingaku14")
            Me.columnKazeiShiireKingaku15 = MyBase.Columns("KazeiShiireKingaku15")
            Me.columnKazeiShiireKingaku16 = MyBase.Columns("KazeiShiireKingaku16")
            Me.columnKazeiShiireKaribarai = MyBase.Columns("KazeiShiireKaribarai")
            Me.columnKazeiShiire16Zeikomi = MyBase.Columns("KazeiShiire16Zeikomi")
            Me.columnKazeiShiireKingaku17 = MyBase.Columns("KazeiShiireKingaku17")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Columns are added in declaration order, and that order fixes their ordinal positions,
        ''' for example in ItemArray. Inserting a column here shifts every later position.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKazeiShiireKingaku1 = New Global.System.Data.DataColumn("KazeiShiireKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku1)
            ' Boolean storage: the raw setter converts what it is given to Boolean, or raises
            ' ArgumentException if the value cannot be stored in the column.
            Me.columnKazeiShiireKingaku1Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku1Kbn)
            Me.columnKazeiShiireKingaku2 = New Global.System.Data.DataColumn("KazeiShiireKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku2)
            Me.columnKazeiShiireKingaku2Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku2Kbn)
            Me.columnKazeiShiireKingaku3 = New Global.System.Data.DataColumn("KazeiShiireKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku3)
            Me.columnKazeiShiireKingaku4 = New Global.System.Data.DataColumn("KazeiShiireKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku4)
            Me.columnKazeiShiireKingaku4Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku4Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku4Kbn)
            Me.columnKazeiShiireKingaku5 = New Global.System.Data.DataColumn("KazeiShiireKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku5)
            Me.columnKazeiShiireKingaku5Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku5Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku5Kbn)
            Me.columnKazeiShiireKingaku6 = New Global.System.Data.DataColumn("KazeiShiireKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku6)
            Me.columnKazeiShiireKingaku7 = New Global.System.Data.DataColumn("KazeiShiireKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku7)
            Me.columnKazeiShiireKingaku7Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku7Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku7Kbn)
            Me.columnKazeiShiireKingaku8 = New Global.System.Data.DataColumn("KazeiShiireKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku8)
            Me.columnKazeiShiireKingaku8Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku8Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku8Kbn)
            Me.columnKazeiShiireKingaku9 = New Global.System.Data.DataColumn("KazeiShiireKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku9)
            ' String storage for the only name column. Its typed getter goes through
            ' NullReplace.NStr rather than a cast, which would fail on DBNull.
            Me.columnKazeiShiireShotokuName = New Global.System.Data.DataColumn("KazeiShiireShotokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireShotokuName)
            Me.columnKazeiShiireKingaku10 = New Global.System.Data.DataColumn("KazeiShiireKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku10)
            Me.columnKazeiShiireKingaku11 = New Global.System.Data.DataColumn("KazeiShiireKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku11)
            Me.columnKazeiShiireKingaku12 = New Global.System.Data.DataColumn("KazeiShiireKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku12)
            Me.columnKazeiShiireKingaku13 = New Global.System.Data.DataColumn("KazeiShiireKingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku13)
            Me.columnKazeiShiireKingaku14 = New Global.System.Data.DataColumn("KazeiShiireKingaku14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku14)
            Me.columnKazeiShiireKingaku15 = New Global.System.Data.DataColumn("KazeiShiireKingaku15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku15)
            Me.columnKazeiShiireKingaku16 = New Global.System.Data.DataColumn("KazeiShiireKingaku16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku16)
            Me.columnKazeiShiireKaribarai = New Global.System.Data.DataColumn("KazeiShiireKaribarai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKaribarai)
            Me.columnKazeiShiire16Zeikomi = New Global.System.Data.DataColumn("KazeiShiire16Zeikomi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiire16Zeikomi)
            Me.columnKazeiShiireKingaku17 = New Global.System.Data.DataColumn("KazeiShiireKingaku17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku17)
            ' RowVersion is typed as a Byte array and exposed by no accessor, so only code that
            ' indexes the row by the name "RowVersion" reads it.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' Passing True makes (JimushoID, NaibuID) the PrimaryKey, allowing one row per pair.
            ' NaibuID 3 under "J01" and NaibuID 3 under "J02" coexist, but two rows of ("J01",3)
            ' do not.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' Only the two key columns refuse DBNull. Every other column accepts it, which the
            ' IsNull and SetNull methods on the row depend on.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast succeeds. The returned row is
        ''' detached, its cells start as DBNull because no DefaultValue is set, and its key is
        ''' checked only when it is added.
        ''' </summary>
        Public Function NewT_ShzKazeiShiireRow() As T_ShzKazeiShiireRow
            Return CType(Me.NewRow,T_ShzKazeiShiireRow)
        End Function
        
        ''' <summary>
        ''' Every row of this table is built here, which is what lets Item and
        ''' NewT_ShzKazeiShiireRow cast without failing.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzKazeiShiireRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives the base class the row type, so arrays it produces, such as results of Select,
        ''' hold T_ShzKazeiShiireRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzKazeiShiireRow)
        End Function
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright instead of marking it Deleted,
        ''' so no pending delete remains for it.
        ''' </summary>
        Public Sub RemoveT_ShzKazeiShiireRow(ByVal row As T_ShzKazeiShiireRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class T_ShzKazeiShiireRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning typed table, captured once in the constructor. Every accessor reads its
        ''' column names through this reference.
        ''' </summary>
        Private tableT_ShzKazeiShiire As T_ShzKazeiShiireDataTable
        
        ''' <summary>
        ''' Reached only through NewRowFromBuilder, so Me.Table is always a
        ''' T_ShzKazeiShiireDataTable and the cast cannot fail.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzKazeiShiire = CType(Me.Table,T_ShzKazeiShiireDataTable)
        End Sub
        
        ''' <summary>
        ''' Returns the raw cell, DBNull.Value included, so callers can tell an unset key from a set
        ''' one. The setter hands the value to the column unchanged.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A direct CType of the cell would throw InvalidCastException on DBNull, so the getter
        ''' passes the raw cell to NullReplace.NStr instead.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKazeiShiire.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw NaibuID cell. It is DBNull only on a detached row that has not had its key set,
        ''' because added rows must carry a NaibuID.
        ''' </summary>
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NaibuID is half of the key. Changing it on an added row re-checks uniqueness
        ''' immediately, so moving ("J01",7) to NaibuID 8 throws ConstraintException if ("J01",8)
        ''' already exists.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzKazeiShiire.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to amount 1. The column converts the value on set, so an Integer 1500 is
        ''' stored as Decimal 1500, while a non-numeric String raises ArgumentException.
        ''' </summary>
        Public Property NKazeiShiireKingaku1() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed read goes through NullReplace.NDec rather than a cast, so it does not hit the
        ''' cast error that DBNull would raise. Use NKazeiShiireKingaku1 to see the real cell.
        ''' </summary>
        Public Property KazeiShiireKingaku1() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku1Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean partner of amount 1. It returns DBNull on a row where it was never set,
        ''' which the typed getter cannot show.
        ''' </summary>
        Public Property NKazeiShiireKingaku1Kbn() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed read goes through NullReplace.NBool. No IsNull method exists for this column,
        ''' so NKazeiShiireKingaku1Kbn is the way to detect an empty cell.
        ''' </summary>
        Public Property KazeiShiireKingaku1Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to amount 2, following the same conversion rules as amount 1 on set.
        ''' </summary>
        Public Property NKazeiShiireKingaku2() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of amount 2 via NullReplace.NDec. The setter stores the Decimal directly,
        ''' so no conversion failure can occur here.
        ''' </summary>
        Public Property KazeiShiireKingaku2() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku2Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw partner flag of amount 2, including DBNull when unset.
        ''' </summary>
        Public Property NKazeiShiireKingaku2Kbn() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag read via NullReplace.NBool. Setting it on an attached Unchanged row marks the row
        ''' Modified.
        ''' </summary>
        Public Property KazeiShiireKingaku2Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount 3 has only this typed accessor and no raw one, so detecting DBNull in it requires
        ''' the row indexer with KazeiShiireKingaku3Column.
        ''' </summary>
        Public Property KazeiShiireKingaku3() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku3Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount 4 likewise has only a typed accessor, although its Kbn partner below does have a
        ''' raw one.
        ''' </summary>
        Public Property KazeiShiireKingaku4() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku4Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw partner flag of amount 4. The column converts the value on set, or raises
        ''' ArgumentException when it cannot.
        ''' </summary>
        Public Property NKazeiShiireKingaku4Kbn() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag read via NullReplace.NBool. Use NKazeiShiireKingaku4Kbn to tell an empty cell from
        ''' a stored False.
        ''' </summary>
        Public Property KazeiShiireKingaku4Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount 5 has only a typed accessor. Its raw DBNull state is visible only through the row
        ''' indexer.
        ''' </summary>
        Public Property KazeiShiireKingaku5() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku5Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw partner flag of amount 5, DBNull when never set.
        ''' </summary>
        Public Property NKazeiShiireKingaku5Kbn() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag read via NullReplace.NBool, mirroring the other Kbn accessors.
        ''' </summary>
        Public Property KazeiShiireKingaku5Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount 6 has neither a raw accessor nor a Kbn partner.
        ''' </summary>
        Public Property KazeiShiireKingaku6() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku6Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to amount 7. Conversion on set follows the Decimal column rules.
        ''' </summary>
        Public Property NKazeiShiireKingaku7() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of amount 7 via NullReplace.NDec.
        ''' </summary>
        Public Property KazeiShiireKingaku7() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku7Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw partner flag of amount 7.
        ''' </summary>
        Public Property NKazeiShiireKingaku7Kbn() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku7KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku7KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag read via NullReplace.NBool. Use the raw accessor to detect DBNull.
        ''' </summary>
        Public Property KazeiShiireKingaku7Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku7KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku7KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to amount 8.
        ''' </summary>
        Public Property NKazeiShiireKingaku8() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of amount 8 via NullReplace.NDec.
        ''' </summary>
        Public Property KazeiShiireKingaku8() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku8Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw partner flag of amount 8, the last of the six Kbn columns.
        ''' </summary>
        Public Property NKazeiShiireKingaku8Kbn() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku8KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku8KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag read via NullReplace.NBool.
        ''' </summary>
        Public Property KazeiShiireKingaku8Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku8KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku8KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to amount 9, the last amount before the name column in ordinal order.
        ''' </summary>
        Public Property NKazeiShiireKingaku9() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of amount 9 via NullReplace.NDec.
        ''' </summary>
        Public Property KazeiShiireKingaku9() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku9Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw name cell, returning DBNull when unset, which the String getter cannot show.
        ''' </summary>
        Public Property NKazeiShiireShotokuName() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireShotokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String read via NullReplace.NStr rather than a cast.
        ''' </summary>
        Public Property KazeiShiireShotokuName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKazeiShiire.KazeiShiireShotokuNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to amount 10. This column also has IsKazeiShiireKingaku10Null and
        ''' SetKazeiShiireKingaku10Null, which test and write DBNull through the column object.
        ''' </summary>
        Public Property NKazeiShiireKingaku10() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of amount 10 via NullReplace.NDec. After SetKazeiShiireKingaku10Null the
        ''' cell holds DBNull, and this getter no longer reflects the cell directly.
        ''' </summary>
        Public Property KazeiShiireKingaku10() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku10Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to amount 11, which also has an IsNull/SetNull pair.
        ''' </summary>
        Public Property NKazeiShiireKingaku11() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of amount 11 via NullReplace.NDec.
        ''' </summary>
        Public Property KazeiShiireKingaku11() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku11Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to amount 12. Unlike amounts 10, 11, 13 and 14, it has no IsNull/SetNull
        ''' pair, so this accessor is how DBNull is detected.
        ''' </summary>
        Public Property NKazeiShiireKingaku12() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of amount 12 via NullReplace.NDec.
        ''' </summary>
        Public Property KazeiShiireKingaku12() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku12Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to amount 13, which also has an IsNull/SetNull pair.
        ''' </summary>
        Public Property NKazeiShiireKingaku13() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of amount 13 via NullReplace.NDec.
        ''' </summary>
        Public Property KazeiShiireKingaku13() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku13Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to amount 14, which also has an IsNull/SetNull pair.
        ''' </summary>
        Public Property NKazeiShiireKingaku14() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of amount 14 via NullReplace.NDec.
        ''' </summary>
        Public Property KazeiShiireKingaku14() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku14Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to amount 15, with no IsNull/SetNull pair.
        ''' </summary>
        Public Property NKazeiShiireKingaku15() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of amount 15 via NullReplace.NDec.
        ''' </summary>
        Public Property KazeiShiireKingaku15() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku15Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount 16 has only this typed accessor, so its DBNull state is reachable only through
        ''' the row indexer.
        ''' </summary>
        Public Property KazeiShiireKingaku16() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku16Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the Karibarai column. It is one of five columns that also get IsNull and
        ''' SetNull methods.
        ''' </summary>
        Public Property NKazeiShiireKaribarai() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.KazeiShiireKaribaraiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKaribaraiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read via NullReplace.NDec.
        ''' </summary>
        Public Property KazeiShiireKaribarai() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKaribaraiColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKaribaraiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed-only accessor for the 16Zeikomi column, with no raw or IsNull counterpart.
        ''' </summary>
        Public Property KazeiShiire16Zeikomi() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiire16ZeikomiColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiire16ZeikomiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount 17, the last numbered amount, has only a typed accessor.
        ''' </summary>
        Public Property KazeiShiireKingaku17() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku17Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw audit cell, reached through LastUpdateUserIDColumn. It returns DBNull on rows where
        ''' it was never written.
        ''' </summary>
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzKazeiShiire.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String read via NullReplace.NStr. The setter writes the value directly with no length or
        ''' content check here.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKazeiShiire.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiShiire.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests against the column object rather than its name. Returns True only when the cell
        ''' holds DBNull, for example on a row added without setting amount 10.
        ''' </summary>
        Public Function IsKazeiShiireKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku10Column)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is DBNull.Value, which this column accepts because only the key columns
        ''' refuse nulls. Afterwards IsKazeiShiireKingaku10Null returns True, and an attached
        ''' Unchanged row becomes Modified.
        ''' </summary>
        Public Sub SetKazeiShiireKingaku10Null()
            Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku10Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for amount 11 through the column object.
        ''' </summary>
        Public Function IsKazeiShiireKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku11Column)
        End Function
        
        ''' <summary>
        ''' Writes DBNull.Value into amount 11, clearing the amount rather than setting it to zero.
        ''' </summary>
        Public Sub SetKazeiShiireKingaku11Null()
            Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku11Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for amount 13 through the column object.
        ''' </summary>
        Public Function IsKazeiShiireKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku13Column)
        End Function
        
        ''' <summary>
        ''' Writes DBNull.Value into amount 13. Amount 12 has no matching method.
        ''' </summary>
        Public Sub SetKazeiShiireKingaku13Null()
            Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku13Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for amount 14 through the column object.
        ''' </summary>
        Public Function IsKazeiShiireKingaku14Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku14Column)
        End Function
        
        ''' <summary>
        ''' Writes DBNull.Value into amount 14.
        ''' </summary>
        Public Sub SetKazeiShiireKingaku14Null()
            Me(Me.tableT_ShzKazeiShiire.KazeiShiireKingaku14Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for the Karibarai column. NKazeiShiireKaribarai reports the same state as a
        ''' raw value.
        ''' </summary>
        Public Function IsKazeiShiireKaribaraiNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKazeiShiire.KazeiShiireKaribaraiColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull.Value into Karibarai. Afterwards IsKazeiShiireKaribaraiNull returns True
        ''' until a value is set again.
        ''' </summary>
        Public Sub SetKazeiShiireKaribaraiNull()
            Me(Me.tableT_ShzKazeiShiire.KazeiShiireKaribaraiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
