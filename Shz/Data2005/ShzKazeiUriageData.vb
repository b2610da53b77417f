Option Strict Off
Option Explicit On

'''<summary>
'''ShzKazeiUriageData の型付きデータセット（テーブル T_ShzKazeiUriage）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class ShzKazeiUriageData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, so renaming one without the other
    ''' leaves the constant and the dataset's actual name out of step.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzKazeiUriageData"
    
    ''' <summary>
    ''' Cached reference to the one table this dataset builds. InitClass sets it, InitVars finds it
    ''' again by name, and it becomes Nothing if a table of that name is no longer in Tables when
    ''' InitVars runs.
    ''' </summary>
    Private tableT_ShzKazeiUriage As T_ShzKazeiUriageDataTable
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit so the table, its columns and its key arrive
    ''' as one initialization. The handlers are attached only after InitClass, so adding the table
    ''' here does not fire SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' One handler watches both the Tables and Relations collections. SchemaChanged acts only
        ' on removals and re-runs InitVars, so the cached table field follows the collection
        ' instead of pointing at a table that has left it.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking in Tables on each call, which is why InitVars
    ''' has to run after a clone or a removal for this property to stay correct.
    ''' </summary>
    Public ReadOnly Property T_ShzKazeiUriage() As T_ShzKazeiUriageDataTable
        Get
            Return Me.tableT_ShzKazeiUriage
        End Get
    End Property
    
    ''' <summary>
    ''' Base-class hook that rebuilds the schema through InitClass inside its own BeginInit/EndInit
    ''' pair. Unlike the public constructor, it attaches no SchemaChanged handlers.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone returns a copy of the structure without the data, created as the same type. The
    ''' copy's table field is then bound again by name, and the serialization mode is carried over
    ''' explicitly so the clone serializes the same way this instance does.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzKazeiUriageData = CType(MyBase.Clone,ShzKazeiUriageData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Parameterless form used by Clone and SchemaChanged; it passes True, so the table's own
    ''' column fields are bound again as well.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Finds the table by its fixed name "T_ShzKazeiUriage". If no table has that name, the CType
    ''' of Nothing leaves the field Nothing and the check below skips the column step. Pass False to
    ''' refresh only the table field and leave the column fields as they are.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_ShzKazeiUriage = CType(MyBase.Tables("T_ShzKazeiUriage"),T_ShzKazeiUriageDataTable)
        If (initTable = true) Then
            ' The Nothing check matters after a removal: at that point the name lookup finds no
            ' table, and calling InitVars on it would fail.
            If (Not (Me.tableT_ShzKazeiUriage) Is Nothing) Then
                Me.tableT_ShzKazeiUriage.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset properties first, then creates and adds a new table. It does not look for
    ''' an existing table, so it suits only a dataset whose Tables does not yet hold
    ''' "T_ShzKazeiUriage"; Tables.Add refuses a second table with the same name.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzKazeiUriageData"
        Me.Prefix = ""
        ' With constraints enforced, each add and each key change is checked at once against the
        ' JimushoID/NaibuID unique key and the non-null rules the table sets up.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized copies of this dataset carry the schema along with the
        ' data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_ShzKazeiUriage = New T_ShzKazeiUriageDataTable()
        MyBase.Tables.Add(Me.tableT_ShzKazeiUriage)
        ' Strings are compared case-sensitively in constraints and searches. For example,
        ' JimushoID "ab" and "AB" with the same NaibuID are two distinct keys, not a duplicate.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Adds and refreshes are ignored. A table added later under the same name is therefore picked
    ''' up only by the next InitVars call, for example after a removal or in Clone.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_ShzKazeiUriageDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzKazeiUriageRow)
        ''' <summary>
        ''' Each column field is filled in one of two ways. InitClass creates it for a new table,
        ''' and InitVars finds it again by name after a clone or a schema change. Every typed
        ''' accessor on the row class reads its column through these fields.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku4 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku4Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku5 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku5Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku6 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku7 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku7Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku8 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku8Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku9 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The only String column among the KazeiUriage columns. The numbered Kingaku columns and
        ''' Kariuke and 16Zeikomi are Decimal, and the Kbn columns are Boolean.
        ''' </summary>
        Private columnKazeiUriageShotokuName As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku10 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku11 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku12 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku13 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku14 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku15 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku16 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKariuke As Global.System.Data.DataColumn
        
        Private columnKazeiUriage16Zeikomi As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku17 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The only Byte() column. It is created in InitClass and found again in InitVars like the
        ''' rest.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Public constructor for a standalone table. The name is set before InitClass, so the
        ''' columns and the constraint are added to a table already called T_ShzKazeiUriage.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzKazeiUriage"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table but builds no columns. CaseSensitive, Locale and
        ''' Namespace are copied only where they differ from the owning dataset's values; otherwise
        ''' they are left to follow whatever dataset this table joins. Prefix and MinimumCapacity
        ''' are always copied.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Reads table.DataSet without a Nothing test, so the argument must already belong to a
            ' dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, so two different culture objects with the
            ' same name count as equal and are not copied.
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
        ''' Column properties return the cached fields directly. They return Nothing if InitVars ran
        ''' against a table that lacks that column name.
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
        
        Public ReadOnly Property KazeiUriageKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku1
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku1Kbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku2
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku2Kbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku4
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku4KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku4Kbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku5
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku5KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku5Kbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku6
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku7
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku7KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku7Kbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku8
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku8KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku8Kbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku9
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageShotokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageShotokuName
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku10
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku11
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku12
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku13
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku14
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku15
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku16
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKariukeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKariuke
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage16ZeikomiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage16Zeikomi
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku17
            End Get
        End Property
        
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the same value as Rows.Count. That count includes rows in the Deleted state, which
        ''' stay in the collection until AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows directly. An index outside 0 to Count-1 therefore throws from the row
        ''' collection, and a row in the Deleted state is returned like any other. The cast holds
        ''' because this table creates its rows through NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzKazeiUriageRow
            Get
                Return CType(Me.Rows(index),T_ShzKazeiUriageRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Add applies the table's rules at once. A JimushoID/NaibuID pair already present
        ''' raises ConstraintException, a row with either key column left as DBNull raises
        ''' NoNullAllowedException, and a row that already belongs to a table is refused.
        ''' </summary>
        Public Overloads Sub AddT_ShzKazeiUriageRow(ByVal row As T_ShzKazeiUriageRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The base Clone copies the structure without rows. InitVars then binds the column fields
        ''' by name to the columns the clone actually holds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzKazeiUriageDataTable = CType(MyBase.Clone,T_ShzKazeiUriageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a fresh instance of this type, as in Clone. The
        ''' new instance already has its columns and key, because the public constructor runs
        ''' InitClass.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzKazeiUriageDataTable()
        End Function
        
        ''' <summary>
        ''' Any name not found in Columns leaves its field Nothing. The matching column property
        ''' then returns Nothing, and the row accessors that read its ColumnName fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKazeiUriageKingaku1 = MyBase.Columns("KazeiUriageKingaku1")
            Me.columnKazeiUriageKingaku1Kbn = MyBase.Columns("KazeiUriageKingaku1Kbn")
            Me.columnKazeiUriageKingaku2 = MyBase.Columns("KazeiUriageKingaku2")
            Me.columnKazeiUriageKingaku2Kbn = MyBase.Columns("KazeiUriageKingaku2Kbn")
            Me.columnKazeiUriageKingaku3 = MyBase.Columns("KazeiUriageKingaku3")
            Me.columnKazeiUriageKingaku4 = MyBase.Columns("KazeiUriageKingaku4")
            Me.columnKazeiUriageKingaku4Kbn = MyBase.Columns("KazeiUriageKingaku4Kbn")
            Me.columnKazeiUriageKingaku5 = MyBase.Columns("KazeiUriageKingaku5")
            Me.columnKazeiUriageKingaku5Kbn = MyBase.Columns("KazeiUriageKingaku5Kbn")
            Me.columnKazeiUriageKingaku6 = MyBase.Columns("KazeiUriageKingaku6")
            Me.columnKazeiUriageKingaku7 = MyBase.Columns("KazeiUriageKingaku7")
            Me.columnKazeiUriageKingaku7Kbn = MyBase.Columns("KazeiUriageKingaku7Kbn")
            Me.columnKazeiUriageKingaku8 = MyBase.Columns("KazeiUriageKingaku8")
            Me.columnKazeiUriageKingaku8Kbn = MyBase.Columns("KazeiUriageKingaku8Kbn")
            Me.columnKazeiUriageKingaku9 = MyBase.Columns("KazeiUriageKingaku9")
            Me.columnKazeiUriageShotokuName = MyBase.Columns("KazeiUriageShotokuName")
            Me.columnKazeiUriageKingaku10 = MyBase.Columns("KazeiUriageKingaku10")
            Me.columnKazeiUriageKingaku11 = MyBase.Columns("KazeiUriageKingaku11")
            Me.columnKazeiUriageKingaku12 = MyBase.Columns("KazeiUriageKingaku12")
            Me.columnKazeiUriageKingaku13 = MyBase.Columns("KazeiUriageKingaku13")
            Me.columnKazeiUriageKingaku14 = MyBase.Columns("KazeiUriageKingaku14")
            Me.columnKazeiUriageKingaku15 = MyBase.Columns("KazeiUriageKingaku15")
            Me.columnKazeiUriageKingaku16 = MyBase.Columns("KazeiUriageKingaku16")
            Me.columnKazeiUriageKariuke = MyBase.Columns("KazeiUriageKariuke")
            Me.columnKazeiUriage16Zeikomi = MyBase.Columns("KazeiUriage16Zeikomi")
            Me.columnKazeiUriageKingaku17 = MyBase.Columns("KazeiUriageKingaku17")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Columns are added in a fixed order, which also sets their positions in ItemArray and in
        ''' value arrays passed to Rows.Add. The key constraint is added only after both of its
        ''' columns exist.
        ''' </summary>
        Private Sub InitClass()
            ' JimushoID is String and NaibuID is Integer. Together they form the row key declared
            ' after the columns.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKazeiUriageKingaku1 = New Global.System.Data.DataColumn("KazeiUriageKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1)
            ' Each Kbn column is Boolean and comes right after the Decimal column with the same
            ' number, here KazeiUriageKingaku1.
            Me.columnKazeiUriageKingaku1Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1Kbn)
            Me.columnKazeiUriageKingaku2 = New Global.System.Data.DataColumn("KazeiUriageKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2)
            Me.columnKazeiUriageKingaku2Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2Kbn)
            Me.columnKazeiUriageKingaku3 = New Global.System.Data.DataColumn("KazeiUriageKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3)
            Me.columnKazeiUriageKingaku4 = New Global.System.Data.DataColumn("KazeiUriageKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku4)
            Me.columnKazeiUriageKingaku4Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku4Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku4Kbn)
            Me.columnKazeiUriageKingaku5 = New Global.System.Data.DataColumn("KazeiUriageKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku5)
            Me.columnKazeiUriageKingaku5Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku5Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku5Kbn)
            Me.columnKazeiUriageKingaku6 = New Global.System.Data.DataColumn("KazeiUriageKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku6)
            Me.columnKazeiUriageKingaku7 = New Global.System.Data.DataColumn("KazeiUriageKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku7)
            Me.columnKazeiUriageKingaku7Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku7Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku7Kbn)
            Me.columnKazeiUriageKingaku8 = New Global.System.Data.DataColumn("KazeiUriageKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku8)
            Me.columnKazeiUriageKingaku8Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku8Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku8Kbn)
            Me.columnKazeiUriageKingaku9 = New Global.System.Data.DataColumn("KazeiUriageKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku9)
            ' Placed between KazeiUriageKingaku9 and KazeiUriageKingaku10, so a value array for
            ' Rows.Add must put the string in this position.
            Me.columnKazeiUriageShotokuName = New Global.System.Data.DataColumn("KazeiUriageShotokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageShotokuName)
            Me.columnKazeiUriageKingaku10 = New Global.System.Data.DataColumn("KazeiUriageKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku10)
            Me.columnKazeiUriageKingaku11 = New Global.System.Data.DataColumn("KazeiUriageKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku11)
            Me.columnKazeiUriageKingaku12 = New Global.System.Data.DataColumn("KazeiUriageKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku12)
            Me.columnKazeiUriageKingaku13 = New Global.System.Data.DataColumn("KazeiUriageKingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku13)
            Me.columnKazeiUriageKingaku14 = New Global.System.Data.DataColumn("KazeiUriageKingaku14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku14)
            Me.columnKazeiUriageKingaku15 = New Global.System.Data.DataColumn("KazeiUriageKingaku15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku15)
            Me.columnKazeiUriageKingaku16 = New Global.System.Data.DataColumn("KazeiUriageKingaku16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku16)
            Me.columnKazeiUriageKariuke = New Global.System.Data.DataColumn("KazeiUriageKariuke", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKariuke)
            Me.columnKazeiUriage16Zeikomi = New Global.System.Data.DataColumn("KazeiUriage16Zeikomi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage16Zeikomi)
            Me.columnKazeiUriageKingaku17 = New Global.System.Data.DataColumn("KazeiUriageKingaku17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku17)
            ' Byte() column; its values are arrays, unlike the scalar types used by every other
            ' column here.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' Passing True also makes these two columns the table's PrimaryKey, so Rows.Find takes
            ' both values in column order, as in Rows.Find(New Object() {"J01", 5}). Rows ("J01",
            ' 5) and ("J01", 6) can coexist, but a second ("J01", 5) is rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' With DBNull refused on both key columns, a row must have JimushoID and NaibuID set
            ' before it is added. On a row already in the table, clearing either one fails when
            ' the value is assigned.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            ' Set on the table as well as the dataset, so a table used outside a dataset still
            ' compares JimushoID case-sensitively.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has this table's schema but is not yet in Rows. No column
        ''' here has a default value, so every cell starts as DBNull; JimushoID and NaibuID must be
        ''' set before AddT_ShzKazeiUriageRow.
        ''' </summary>
        Public Function NewT_ShzKazeiUriageRow() As T_ShzKazeiUriageRow
            Return CType(Me.NewRow,T_ShzKazeiUriageRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this hook, which is how rows from NewRow come out as
        ''' T_ShzKazeiUriageRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzKazeiUriageRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table uses, for example when it creates arrays
        ''' of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzKazeiUriageRow)
        End Function
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
        ''' so no deletion is kept among the pending changes. The row's Delete method, by contrast,
        ''' leaves a Deleted row until AcceptChanges.
        ''' </summary>
        Public Sub RemoveT_ShzKazeiUriageRow(ByVal row As T_ShzKazeiUriageRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class T_ShzKazeiUriageRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner table, cast once in the constructor. Every accessor below reaches its column
        ''' through this field.
        ''' </summary>
        Private tableT_ShzKazeiUriage As T_ShzKazeiUriageDataTable
        
        ''' <summary>
        ''' Reached through the table's NewRowFromBuilder. The base constructor has already set
        ''' Me.Table, so the cast gives this row's own table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzKazeiUriage = CType(Me.Table,T_ShzKazeiUriageDataTable)
        End Sub
        
        ''' <summary>
        ''' The N-prefixed properties expose the raw cell as Object: DBNull comes back unchanged,
        ''' and a written value is converted to the column's type by the row, which raises an error
        ''' if it cannot be converted.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The String form passes the stored value through NullReplace.NStr instead of casting it,
        ''' so what an empty cell reads as is decided by that helper. The setter writes straight to
        ''' the column, where the key rules apply.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKazeiUriage.JimushoIDColumn.ColumnName))
            End Get
            Set
                ' On a row already in the table, changing JimushoID so that it and this row's
                ' NaibuID match another row raises ConstraintException at once. Inside BeginEdit
                ' the check waits until EndEdit.
                Me(Me.tableT_ShzKazeiUriage.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read through NullReplace.NInt. The Integer setter always stores a number, so the key can
        ''' be cleared only through NNaibuID, and on an attached row the non-null rule refuses that.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzKazeiUriage.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object form of the first amount; use it when the cell must be stored or read as
        ''' DBNull rather than as a number.
        ''' </summary>
        Public Property NKazeiUriageKingaku1() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Decimal setter always stores a number, so a value written here is never DBNull.
        ''' NullReplace.NDec decides what an empty cell reads as.
        ''' </summary>
        Public Property KazeiUriageKingaku1() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku1Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku1Kbn() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flag paired with KazeiUriageKingaku1. It is read through NullReplace.NBool, so
        ''' an empty cell is handled by that helper instead of by a direct cast, which DBNull would
        ''' fail.
        ''' </summary>
        Public Property KazeiUriageKingaku1Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku2() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as KazeiUriageKingaku1: the raw value is in NKazeiUriageKingaku2, and this
        ''' getter always returns a Decimal.
        ''' </summary>
        Public Property KazeiUriageKingaku2() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku2Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku2Kbn() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for KazeiUriageKingaku2. The raw form NKazeiUriageKingaku2Kbn is the one that can
        ''' store or show DBNull.
        ''' </summary>
        Public Property KazeiUriageKingaku2Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Here the raw cell is reached through the row indexer with KazeiUriageKingaku3Column,
        ''' because this getter always returns a Decimal.
        ''' </summary>
        Public Property KazeiUriageKingaku3() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku3Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with KazeiUriageKingaku3, an empty cell is told apart from a number only through the
        ''' row indexer or IsNull on KazeiUriageKingaku4Column.
        ''' </summary>
        Public Property KazeiUriageKingaku4() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku4Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku4Kbn() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag paired with KazeiUriageKingaku4; writing False here stores False, which is not the
        ''' same cell state as DBNull set through NKazeiUriageKingaku4Kbn.
        ''' </summary>
        Public Property KazeiUriageKingaku4Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount read through NDec; its flag follows in KazeiUriageKingaku5Kbn.
        ''' </summary>
        Public Property KazeiUriageKingaku5() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku5Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku5Kbn() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag paired with KazeiUriageKingaku5, read through NBool like the other Kbn flags.
        ''' </summary>
        Public Property KazeiUriageKingaku5Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount with no flag column of its own; the raw cell is reached through
        ''' KazeiUriageKingaku6Column.
        ''' </summary>
        Public Property KazeiUriageKingaku6() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku6Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku7() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed view of the same cell as NKazeiUriageKingaku7; writing through either property
        ''' changes the one column.
        ''' </summary>
        Public Property KazeiUriageKingaku7() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku7Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku7Kbn() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku7KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku7KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for KazeiUriageKingaku7. Its column sits right after the amount in the table, so
        ''' the two are adjacent in ItemArray.
        ''' </summary>
        Public Property KazeiUriageKingaku7Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku7KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku7KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku8() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed form of the eighth amount; the raw form above is the one that can store or show
        ''' DBNull.
        ''' </summary>
        Public Property KazeiUriageKingaku8() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku8Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku8Kbn() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku8KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku8KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for KazeiUriageKingaku8, read through NBool.
        ''' </summary>
        Public Property KazeiUriageKingaku8Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku8KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku8KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku9() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the amounts placed before KazeiUriageShotokuName in column order.
        ''' </summary>
        Public Property KazeiUriageKingaku9() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku9Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageShotokuName() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageShotokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String read through NStr. Comparisons on this text follow the table's case-sensitive
        ''' setting, for example in Select filters.
        ''' </summary>
        Public Property KazeiUriageShotokuName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKazeiUriage.KazeiUriageShotokuNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku10() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KazeiUriageKingaku10. IsKazeiUriageKingaku10Null below tells an empty
        ''' cell apart from a number without going through NDec.
        ''' </summary>
        Public Property KazeiUriageKingaku10() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku10Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku11() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KazeiUriageKingaku11; it has its own null check and null setter below.
        ''' </summary>
        Public Property KazeiUriageKingaku11() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku11Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku12() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KazeiUriageKingaku12; an empty cell is detected through
        ''' NKazeiUriageKingaku12 or IsNull on its column.
        ''' </summary>
        Public Property KazeiUriageKingaku12() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku12Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku13() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KazeiUriageKingaku13, paired with IsKazeiUriageKingaku13Null and
        ''' SetKazeiUriageKingaku13Null.
        ''' </summary>
        Public Property KazeiUriageKingaku13() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku13Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku14() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KazeiUriageKingaku14, paired with its null check and null setter below.
        ''' </summary>
        Public Property KazeiUriageKingaku14() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku14Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKingaku15() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KazeiUriageKingaku15; the raw form above returns DBNull unchanged.
        ''' </summary>
        Public Property KazeiUriageKingaku15() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku15Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount; emptiness is checked through IsNull on KazeiUriageKingaku16Column.
        ''' </summary>
        Public Property KazeiUriageKingaku16() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku16Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageKariuke() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.KazeiUriageKariukeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKariukeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read through NDec, paired with IsKazeiUriageKariukeNull and
        ''' SetKazeiUriageKariukeNull below.
        ''' </summary>
        Public Property KazeiUriageKariuke() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKariukeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKariukeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount whose column is named KazeiUriage16Zeikomi, without "Kingaku"; a value
        ''' array for Rows.Add places it between KazeiUriageKariuke and KazeiUriageKingaku17.
        ''' </summary>
        Public Property KazeiUriage16Zeikomi() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriage16ZeikomiColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriage16ZeikomiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the amount columns; only RowVersion and the two LastUpdate columns follow it in
        ''' column order.
        ''' </summary>
        Public Property KazeiUriageKingaku17() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku17Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzKazeiUriage.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String read through NStr. The column has no constraint, so any text or DBNull is
        ''' accepted.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKazeiUriage.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKazeiUriage.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull looks at the cell itself rather than at a converted value, so this is the check
        ''' to use when DBNull and a stored number must be told apart.
        ''' </summary>
        Public Function IsKazeiUriageKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku10Column)
        End Function
        
        ''' <summary>
        ''' Stores DBNull. On a row already in the table this counts as a change like any other
        ''' value, and NKazeiUriageKingaku10 then returns DBNull.
        ''' </summary>
        Public Sub SetKazeiUriageKingaku10Null()
            Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku10Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Looks the column up through the typed table rather than by name, so it stays correct
        ''' while InitVars keeps the column field bound.
        ''' </summary>
        Public Function IsKazeiUriageKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku11Column)
        End Function
        
        ''' <summary>
        ''' Clears the cell. Afterwards IsKazeiUriageKingaku11Null returns True, and the Decimal
        ''' property hands DBNull to NDec.
        ''' </summary>
        Public Sub SetKazeiUriageKingaku11Null()
            Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku11Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when the cell holds DBNull; a stored 0 gives False.
        ''' </summary>
        Public Function IsKazeiUriageKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku13Column)
        End Function
        
        ''' <summary>
        ''' Writes DBNull directly. The Decimal setter cannot do that, because it always stores a
        ''' number.
        ''' </summary>
        Public Sub SetKazeiUriageKingaku13Null()
            Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku13Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same check as the other IsNull methods, applied to KazeiUriageKingaku14Column.
        ''' </summary>
        Public Function IsKazeiUriageKingaku14Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku14Column)
        End Function
        
        ''' <summary>
        ''' Once cleared, NKazeiUriageKingaku14 returns DBNull until a number is written again
        ''' through either property.
        ''' </summary>
        Public Sub SetKazeiUriageKingaku14Null()
            Me(Me.tableT_ShzKazeiUriage.KazeiUriageKingaku14Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull in KazeiUriageKariuke; use it before KazeiUriageKariuke when an empty
        ''' cell must not be treated as a number.
        ''' </summary>
        Public Function IsKazeiUriageKariukeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKazeiUriage.KazeiUriageKariukeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in KazeiUriageKariuke, which is allowed because only the two key columns
        ''' refuse DBNull.
        ''' </summary>
        Public Sub SetKazeiUriageKariukeNull()
            Me(Me.tableT_ShzKazeiUriage.KazeiUriageKariukeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
