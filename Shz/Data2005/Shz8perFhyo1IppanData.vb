Option Strict Off
Option Explicit On

'''<summary>
'''Shz8perFhyo1IppanData の型付きデータセット（テーブル T_Shz8perFhyo1Ippan）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class Shz8perFhyo1IppanData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Holds the same string that InitClass sets as DataSetName.
    ''' Shz6ShuTeiOutResultData.FindDataSet compares a requested id with this constant to return its
    ''' Shz8perFhyo1Ippan property, so changing the value changes the key that callers must pass
    ''' there.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz8perFhyo1IppanData"
    
    ''' <summary>
    ''' Cached reference to the one table in Tables. InitVars refreshes it by name after cloning or
    ''' after a table is removed, and T_Shz8perFhyo1Ippan returns whatever the field currently
    ''' holds, including Nothing.
    ''' </summary>
    Private tableT_Shz8perFhyo1Ippan As T_Shz8perFhyo1IppanDataTable
    
    ''' <summary>
    ''' Builds the dataset with its one table already in place, so a new instance can receive rows
    ''' without any further setup call. Shz6ShuTeiOutResultData.CreateInstance relies on this to
    ''' produce a ready, empty dataset.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the table, so that addition does
        ' not reach SchemaChanged. The same delegate serves both Tables and Relations, and it acts
        ' on removals only.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field, not a fresh lookup in Tables. After
    ''' Tables.Remove("T_Shz8perFhyo1Ippan"), the SchemaChanged handler refreshes the field from
    ''' Tables, finds nothing, and this property returns Nothing from then on.
    ''' </summary>
    Public ReadOnly Property T_Shz8perFhyo1Ippan() As T_Shz8perFhyo1IppanDataTable
        Get
            Return Me.tableT_Shz8perFhyo1Ippan
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base DataSet hook with the same BeginInit, InitClass, EndInit sequence that
    ''' the public constructor uses. The schema-change handlers are not attached on this path, so
    ''' removing the table afterwards does not reset the cached field.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone creates a new instance of this type and copies the schema without any rows; the
    ''' clone's typed fields are then pointed at the clone's own tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Shz8perFhyo1IppanData = CType(MyBase.Clone,Shz8perFhyo1IppanData)
        ' Without this call, the clone's cached table and column fields could refer to objects
        ' outside the clone's own Tables collection. InitVars looks each one up by name inside the
        ' clone.
        cln.InitVars
        ' Carries the current mode across. InitClass sets IncludeSchema, but a caller may have
        ' changed it before cloning, and the clone should serialize the same way as its source.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' This overload always refreshes the table's column fields as well; Clone and SchemaChanged
    ''' both go through it.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' With initTable False, only the dataset's table field is refreshed and the column fields
    ''' inside the table keep their old references. With True, the table's InitVars also rebinds all
    ''' 91 column fields.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by its fixed name and casts it. If no table has that name, the field
        ' becomes Nothing. If a table with that name exists but is not a
        ' T_Shz8perFhyo1IppanDataTable, CType throws InvalidCastException.
        Me.tableT_Shz8perFhyo1Ippan = CType(MyBase.Tables("T_Shz8perFhyo1Ippan"),T_Shz8perFhyo1IppanDataTable)
        If (initTable = true) Then
            ' Skips rebinding the columns when the table is absent, which is the state right after
            ' Tables.Remove.
            If (Not (Me.tableT_Shz8perFhyo1Ippan) Is Nothing) Then
                Me.tableT_Shz8perFhyo1Ippan.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' DataSetName equals TypeDataSetId. EnforceConstraints True keeps the unique key on JimushoID
    ''' and NaibuID active for every row that is added or changed, not only when constraints are
    ''' checked later.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "Shz8perFhyo1IppanData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization of this dataset carry the full schema along with the
        ' data, so the receiving side can rebuild the typed table and its key.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table constructor runs its own InitClass, so the columns and the key constraint
        ' already exist when the table joins Tables.
        Me.tableT_Shz8perFhyo1Ippan = New T_Shz8perFhyo1IppanDataTable()
        MyBase.Tables.Add(Me.tableT_Shz8perFhyo1Ippan)
        ' Set after the table is added. The table also sets CaseSensitive True in its own
        ' InitClass, so comparisons on JimushoID treat "a" and "A" as different values either way.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Handles CollectionChanged from both Tables and Relations, and only a Remove action leads to
    ''' a refresh. This dataset has one table and no relations, so in practice the trigger is that
    ''' table being removed, after which InitVars leaves the field Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Add and Refresh actions are ignored. A table added again later under the same name is
        ' therefore not picked up until something calls InitVars on this object.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_Shz8perFhyo1IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz8perFhyo1IppanRow)
        ''' <summary>
        ''' The table keeps one private field per column, 91 in all. InitClass binds them for a new
        ''' table and InitVars rebinds them by name after cloning. The position of each column in
        ''' Columns and in a row's ItemArray follows the order in InitClass, starting with JimushoID
        ''' at 0 and NaibuID at 1.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Ordinal 2, with its Boolean flag Fhyo1Kingaku1AKbn at 3. No D column has a flag. A, B
        ''' and C carry flags in groups 1, 1_1, 2, 3, 4 and 5; in group 1_2 only C does, and in
        ''' groups 11 and 12 B and C do.
        ''' </summary>
        Private columnFhyo1Kingaku1A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 1_1 (ordinals 9 to 15) and group 1_2 after it (16 to 18) have neither Column
        ''' properties nor row properties, so outside code reaches them only by name, for example
        ''' Columns("Fhyo1Kingaku1_1A") or row("Fhyo1Kingaku1_1A").
        ''' </summary>
        Private columnFhyo1Kingaku1_1A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_1B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_1C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_1CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_1D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_2C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_2CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_2D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 2 begins at ordinal 19, so a row's ItemArray jumps from the 1D value at index 8
        ''' past the ten 1_1 and 1_2 cells before reaching 2A.
        ''' </summary>
        Private columnFhyo1Kingaku2A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku2AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku2B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku2BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku2C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku2CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku2D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku3A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku3AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku3B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku3BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku3C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku3CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku3D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku4A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku4AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku4B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku4BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku4C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku4CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku4D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 5 spans ordinals 40 to 46. Its three flag columns (5AKbn, 5BKbn, 5CKbn) can be
        ''' reached only by name, while its four amounts have Column properties and row properties.
        ''' </summary>
        Private columnFhyo1Kingaku5A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 5_1 (ordinals 47 to 50) has all of A to D, and group 5_2 (51 and 52) has only C
        ''' and D. Neither group has flags, and both can be reached only by name.
        ''' </summary>
        Private columnFhyo1Kingaku5_1A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5_1B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5_1C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5_1D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5_2C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5_2D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Groups 6 to 9 (ordinals 53 to 68) each hold A, B, C and D amounts without flags, and
        ''' every one of these sixteen columns has a Column property and a pair of row properties.
        ''' </summary>
        Private columnFhyo1Kingaku6A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku6B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku6C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku6D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku7A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku7B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku7C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku7D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku8A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku8B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku8C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku8D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku9A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku9B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku9C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku9D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Ordinal 69 and the only column of group 10. Groups 13 and 16 (ordinals 80 and 87)
        ''' likewise hold a single D amount.
        ''' </summary>
        Private columnFhyo1Kingaku10D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Groups 11 and 12 (ordinals 70 to 79) start at B rather than A, and both their B and C
        ''' amounts carry flags.
        ''' </summary>
        Private columnFhyo1Kingaku11B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku11BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku11C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku11CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku11D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku12B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku12BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku12C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku12CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku12D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku13D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Groups 14 and 15 (ordinals 81 to 86) hold B, C and D amounts without flags.
        ''' </summary>
        Private columnFhyo1Kingaku14B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku14C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku14D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku15B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku15C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku15D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku16D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Ordinal 88, typed Byte(). This column and LastUpdateTime at ordinal 90 can be reached
        ''' only by name. LastUpdateUserID at 89 has a Column property and a typed row property.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates a standalone table with the fixed name T_Shz8perFhyo1Ippan, all 91 columns and
        ''' the key. The dataset's InitClass and this table's CreateInstance both use this
        ''' constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz8perFhyo1Ippan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table and adds no columns, so every
        ''' column field stays Nothing until InitVars binds them by name. The table passed in must
        ''' belong to a DataSet, because its DataSet property is dereferenced in each comparison
        ''' below.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' overrides its dataset's value. Otherwise this table keeps inheriting the setting
            ' from whichever dataset it later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two separate CultureInfo objects
            ' for the same culture count as equal here and nothing is copied.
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
        ''' Column properties return the fields bound by InitClass or InitVars. The row accessors
        ''' read ColumnName from these on every get and set, so a field left Nothing makes those
        ''' accessors throw NullReferenceException.
        ''' </summary>
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        ''' <summary>
        ''' NaibuID is an Integer column. Together with JimushoID it forms the table's primary key,
        ''' and neither column accepts DBNull.
        ''' </summary>
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 2 in Columns. Code that uses ItemArray positions instead of this property
        ''' depends on the InitClass order, because inserting a column before this one shifts every
        ''' amount and flag after it.
        ''' </summary>
        Public ReadOnly Property Fhyo1Kingaku1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1A
            End Get
        End Property
        
        ''' <summary>
        ''' Boolean flag column paired by name with Fhyo1Kingaku1A. The flag and the amount are
        ''' independent cells, and nothing in this table keeps one consistent with the other.
        ''' </summary>
        Public ReadOnly Property Fhyo1Kingaku1AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku1D
            End Get
        End Property
        
        ''' <summary>
        ''' From group 2 onward the Column properties resume at ordinal 19; the ten columns of
        ''' groups 1_1 and 1_2 in between have no property here.
        ''' </summary>
        Public ReadOnly Property Fhyo1Kingaku2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku2A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku2AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku2AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku2B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku2BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku2BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku2C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku2CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku2CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku2D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku3A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku3AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku3AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku3B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku3BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku3BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku3C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku3CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku3CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku3D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku4A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku4AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku4AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku4B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku4BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku4BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku4C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku4CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku4CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku4D
            End Get
        End Property
        
        ''' <summary>
        ''' The Column properties for group 5 cover only the amounts 5A to 5D; the flags at ordinals
        ''' 41, 43 and 45 are reached by name.
        ''' </summary>
        Public ReadOnly Property Fhyo1Kingaku5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku5DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku5D
            End Get
        End Property
        
        ''' <summary>
        ''' From here to 9D the properties follow the columns in ordinal order, 53 to 68, without
        ''' gaps.
        ''' </summary>
        Public ReadOnly Property Fhyo1Kingaku6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku6A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku6B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku6CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku6C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku6DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku6D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku7A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku7BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku7B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku7CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku7C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku7DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku7D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku8A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku8B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku8C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku8D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku9A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku9B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku9C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku9D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku10D
            End Get
        End Property
        
        ''' <summary>
        ''' Groups 11 and 12 expose their B and C flags here, unlike groups 6 to 10, which have no
        ''' flags.
        ''' </summary>
        Public ReadOnly Property Fhyo1Kingaku11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku11B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku11BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku11BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku11C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku11CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku11CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku11DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku11D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku12B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku12BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku12BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku12C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku12CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku12CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku12DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku12D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 13 holds only D, at ordinal 80. Groups 14 and 15 after it return to a B, C, D
        ''' shape without flags.
        ''' </summary>
        Public ReadOnly Property Fhyo1Kingaku13DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku13D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku14B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku14C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku14DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku14D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku15B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku15C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo1Kingaku15DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku15D
            End Get
        End Property
        
        ''' <summary>
        ''' Fhyo1Kingaku16D at ordinal 87 is the last amount column; the three columns after it are
        ''' RowVersion, LastUpdateUserID and LastUpdateTime.
        ''' </summary>
        Public ReadOnly Property Fhyo1Kingaku16DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo1Kingaku16D
            End Get
        End Property
        
        ''' <summary>
        ''' String column at ordinal 89. Nothing in this table fills it automatically; it holds
        ''' whatever the caller or the code that fills the table writes.
        ''' </summary>
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted whose deletion has not been
        ''' accepted, so it can be larger than the number of rows a DataView shows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Takes an index from 0 to Count - 1. An index outside that range makes Rows(index) throw
        ''' IndexOutOfRangeException before the cast; on a table with 2 rows, for example, Item(2)
        ''' throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz8perFhyo1IppanRow
            Get
                Return CType(Me.Rows(index),T_Shz8perFhyo1IppanRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row must come from NewT_Shz8perFhyo1IppanRow of this table and have JimushoID and
        ''' NaibuID set. A DBNull key raises NoNullAllowedException. Adding a second row with the
        ''' same pair, such as ("J1", 1) twice, raises ConstraintException because
        ''' EnforceConstraints is True. A row created by another table is rejected with
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddT_Shz8perFhyo1IppanRow(ByVal row As T_Shz8perFhyo1IppanRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The base Clone builds the new table through CreateInstance and copies the schema without
        ''' rows. InitVars then points the 91 column fields at the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz8perFhyo1IppanDataTable = CType(MyBase.Clone,T_Shz8perFhyo1IppanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a new table of this type, as Clone does;
        ''' returning the typed class here keeps clones typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz8perFhyo1IppanDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name. A name that is not in Columns leaves its field
        ''' Nothing instead of throwing; the problem then shows up only when a row accessor reads
        ''' that column.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo1Kingaku1A = MyBase.Columns("Fhyo1Kingaku1A")
            Me.columnFhyo1Kingaku1AKbn = MyBase.Columns("Fhyo1Kingaku1AKbn")
            Me.columnFhyo1Kingaku1B = MyBase.Columns("Fhyo1Kingaku1B")
            Me.columnFhyo1Kingaku1BKbn = MyBase.Columns("Fhyo1Kingaku1BKbn")
            Me.columnFhyo1Kingaku1C = MyBase.Columns("Fhyo1Kingaku1C")
            Me.columnFhyo1Kingaku1CKbn = MyBase.Columns("Fhyo1Kingaku1CKbn")
            Me.columnFhyo1Kingaku1D = MyBase.Columns("Fhyo1Kingaku1D")
            ' The columns of groups 1_1, 1_2, 5_1 and 5_2 are rebound here too, so a clone keeps
            ' them as proper columns even though outside code reaches them only by name.
            Me.columnFhyo1Kingaku1_1A = MyBase.Columns("Fhyo1Kingaku1_1A")
            Me.columnFhyo1Kingaku1_1AKbn = MyBase.Columns("Fhyo1Kingaku1_1AKbn")
            Me.columnFhyo1Kingaku1_1B = MyBase.Columns("Fhyo1Kingaku1_1B")
            Me.columnFhyo1Kingaku1_1BKbn = MyBase.Columns("Fhyo1Kingaku1_1BKbn")
            Me.columnFhyo1Kingaku1_1C = MyBase.Columns("Fhyo1Kingaku1_1C")
            Me.columnFhyo1Kingaku1_1CKbn = MyBase.Columns("Fhyo1Kingaku1_1CKbn")
            Me.columnFhyo1Kingaku1_1D = MyBase.Columns("Fhyo1Kingaku1_1D")
            Me.columnFhyo1Kingaku1_2C = MyBase.Columns("Fhyo1Kingaku1_2C")
            Me.columnFhyo1Kingaku1_2CKbn = MyBase.Columns("Fhyo1Kingaku1_2CKbn")
            Me.columnFhyo1Kingaku1_2D = MyBase.Columns("Fhyo1Kingaku1_2D")
            Me.columnFhyo1Kingaku2A = MyBase.Columns("Fhyo1Kingaku2A")
            Me.columnFhyo1Kingaku2AKbn = MyBase.Columns("Fhyo1Kingaku2AKbn")
            Me.columnFhyo1Kingaku2B = MyBase.Columns("Fhyo1Kingaku2B")
            Me.columnFhyo1Kingaku2BKbn = MyBase.Columns("Fhyo1Kingaku2BKbn")
            Me.columnFhyo1Kingaku2C = MyBase.Columns("Fhyo1Kingaku2C")
            Me.columnFhyo1Kingaku2CKbn = MyBase.Columns("Fhyo1Kingaku2CKbn")
            Me.columnFhyo1Kingaku2D = MyBase.Columns("Fhyo1Kingaku2D")
            Me.columnFhyo1Kingaku3A = MyBase.Columns("Fhyo1Kingaku3A")
            Me.columnFhyo1Kingaku3AKbn = MyBase.Columns("Fhyo1Kingaku3AKbn")
            Me.columnFhyo1Kingaku3B = MyBase.Columns("Fhyo1Kingaku3B")
            Me.columnFhyo1Kingaku3BKbn = MyBase.Columns("Fhyo1Kingaku3BKbn")
            Me.columnFhyo1Kingaku3C = MyBase.Columns("Fhyo1Kingaku3C")
            Me.columnFhyo1Kingaku3CKbn = MyBase.Columns("Fhyo1Kingaku3CKbn")
            Me.columnFhyo1Kingaku3D = MyBase.Columns("Fhyo1Kingaku3D")
            Me.columnFhyo1Kingaku4A = MyBase.Columns("Fhyo1Kingaku4A")
            Me.columnFhyo1Kingaku4AKbn = MyBase.Columns("Fhyo1Kingaku4AKbn")
            Me.columnFhyo1Kingaku4B = MyBase.Columns("Fhyo1Kingaku4B")
            Me.columnFhyo1Kingaku4BKbn = MyBase.Columns("Fhyo1Kingaku4BKbn")
            Me.columnFhyo1Kingaku4C = MyBase.Columns("Fhyo1Kingaku4C")
            Me.columnFhyo1Kingaku4CKbn = MyBase.Columns("Fhyo1Kingaku4CKbn")
            Me.columnFhyo1Kingaku4D = MyBase.Columns("Fhyo1Kingaku4D")
            Me.columnFhyo1Kingaku5A = MyBase.Columns("Fhyo1Kingaku5A")
            Me.columnFhyo1Kingaku5AKbn = MyBase.Columns("Fhyo1Kingaku5AKbn")
            Me.columnFhyo1Kingaku5B = MyBase.Columns("Fhyo1Kingaku5B")
            Me.columnFhyo1Kingaku5BKbn = MyBase.Columns("Fhyo1Kingaku5BKbn")
            Me.columnFhyo1Kingaku5C = MyBase.Columns("Fhyo1Kingaku5C")
            Me.columnFhyo1Kingaku5CKbn = MyBase.Columns("Fhyo1Kingaku5CKbn")
            Me.columnFhyo1Kingaku5D = MyBase.Columns("Fhyo1Kingaku5D")
            Me.columnFhyo1Kingaku5_1A = MyBase.Columns("Fhyo1Kingaku5_1A")
            Me.columnFhyo1Kingaku5_1B = MyBase.Columns("Fhyo1Kingaku5_1B")
            Me.columnFhyo1Kingaku5_1C = MyBase.Columns("Fhyo1Kingaku5_1C")
            Me.columnFhyo1Kingaku5_1D = MyBase.Columns("Fhyo1Kingaku5_1D")
            Me.columnFhyo1Kingaku5_2C = MyBase.Columns("Fhyo1Kingaku5_2C")
            Me.columnFhyo1Kingaku5_2D = MyBase.Columns("Fhyo1Kingaku5_2D")
            Me.columnFhyo1Kingaku6A = MyBase.Columns("Fhyo1Kingaku6A")
            Me.columnFhyo1Kingaku6B = MyBase.Columns("Fhyo1Kingaku6B")
            Me.columnFhyo1Kingaku6C = MyBase.Columns("Fhyo1Kingaku6C")
            Me.columnFhyo1Kingaku6D = MyBase.Columns("Fhyo1Kingaku6D")
            Me.columnFhyo1Kingaku7A = MyBase.Columns("Fhyo1Kingaku7A")
            Me.columnFhyo1Kingaku7B = MyBase.Columns("Fhyo1Kingaku7B")
            Me.columnFhyo1Kingaku7C = MyBase.Columns("Fhyo1Kingaku7C")
            Me.columnFhyo1Kingaku7D = MyBase.Columns("Fhyo1Kingaku7D")
            Me.columnFhyo1Kingaku8A = MyBase.Columns("Fhyo1Kingaku8A")
            Me.columnFhyo1Kingaku8B = MyBase.Columns("Fhyo1Kingaku8B")
            Me.columnFhyo1Kingaku8C = MyBase.Columns("Fhyo1Kingaku8C")
            Me.columnFhyo1Kingaku8D = MyBase.Columns("Fhyo1Kingaku8D")
            Me.columnFhyo1Kingaku9A = MyBase.Columns("Fhyo1Kingaku9A")
            Me.columnFhyo1Kingaku9B = MyBase.Columns("Fhyo1Kingaku9B")
            Me.columnFhyo1Kingaku9C = MyBase.Columns("Fhyo1Kingaku9C")
            Me.columnFhyo1Kingaku9D = MyBase.Columns("Fhyo1Kingaku9D")
            Me.columnFhyo1Kingaku10D = MyBase.Columns("Fhyo1Kingaku10D")
            Me.columnFhyo1Kingaku11B = MyBase.Columns("Fhyo1Kingaku11B")
            Me.columnFhyo1Kingaku11BKbn = MyBase.Columns("Fhyo1Kingaku11BKbn")
            Me.columnFhyo1Kingaku11C = MyBase.Columns("Fhyo1Kingaku11C")
            Me.columnFhyo1Kingaku11CKbn = MyBase.Columns("Fhyo1Kingaku11CKbn")
            Me.columnFhyo1Kingaku11D = MyBase.Columns("Fhyo1Kingaku11D")
            Me.columnFhyo1Kingaku12B = MyBase.Columns("Fhyo1Kingaku12B")
            Me.columnFhyo1Kingaku12BKbn = MyBase.Columns("Fhyo1Kingaku12BKbn")
            Me.columnFhyo1Kingaku12C = MyBase.Columns("Fhyo1Kingaku12C")
            Me.columnFhyo1Kingaku12CKbn = MyBase.Columns("Fhyo1Kingaku12CKbn")
            Me.columnFhyo1Kingaku12D = MyBase.Columns("Fhyo1Kingaku12D")
            Me.columnFhyo1Kingaku13D = MyBase.Columns("Fhyo1Kingaku13D")
            Me.columnFhyo1Kingaku14B = MyBase.Columns("Fhyo1Kingaku14B")
            Me.columnFhyo1Kingaku14C = MyBase.Columns("Fhyo1Kingaku14C")
            Me.columnFhyo1Kingaku14D = MyBase.Columns("Fhyo1Kingaku14D")
            Me.columnFhyo1Kingaku15B = MyBase.Columns("Fhyo1Kingaku15B")
            Me.columnFhyo1Kingaku15C = MyBase.Columns("Fhyo1Kingaku15C")
            Me.columnFhyo1Kingaku15D = MyBase.Columns("Fhyo1Kingaku15D")
            Me.columnFhyo1Kingaku16D = MyBase.Columns("Fhyo1Kingaku16D")
            ' RowVersion and LastUpdateTime are rebound like every other column, so a clone's
            ' row("RowVersion") and row("LastUpdateTime") read its own columns.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Creates the 91 columns in the order that fixes their ordinals, then adds the key. Each
        ''' column is a plain element with no expression, so nothing is computed, and every cell of
        ''' a new row starts as DBNull until it is set.
        ''' </summary>
        Private Sub InitClass()
            ' JimushoID is a String column and NaibuID an Integer column; together they form the
            ' key added at the end of this method.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            ' Every amount column is Decimal, so values are held exactly in base ten; assigning
            ' 1234.5 stores 1234.5 with no binary rounding.
            Me.columnFhyo1Kingaku1A = New Global.System.Data.DataColumn("Fhyo1Kingaku1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1A)
            ' Every Kbn column is Boolean. A flag cell therefore has three states, True, False or
            ' DBNull, while the typed row property reports only two of them.
            Me.columnFhyo1Kingaku1AKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku1AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1AKbn)
            Me.columnFhyo1Kingaku1B = New Global.System.Data.DataColumn("Fhyo1Kingaku1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1B)
            Me.columnFhyo1Kingaku1BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku1BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1BKbn)
            Me.columnFhyo1Kingaku1C = New Global.System.Data.DataColumn("Fhyo1Kingaku1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1C)
            Me.columnFhyo1Kingaku1CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku1CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1CKbn)
            Me.columnFhyo1Kingaku1D = New Global.System.Data.DataColumn("Fhyo1Kingaku1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1D)
            ' Group 1_1 starts here, at ordinals 9 to 15, with the same shape as group 1: A, B and
            ' C each followed by a flag, then D.
            Me.columnFhyo1Kingaku1_1A = New Global.System.Data.DataColumn("Fhyo1Kingaku1_1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_1A)
            Me.columnFhyo1Kingaku1_1AKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku1_1AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_1AKbn)
            Me.columnFhyo1Kingaku1_1B = New Global.System.Data.DataColumn("Fhyo1Kingaku1_1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_1B)
            Me.columnFhyo1Kingaku1_1BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku1_1BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_1BKbn)
            Me.columnFhyo1Kingaku1_1C = New Global.System.Data.DataColumn("Fhyo1Kingaku1_1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_1C)
            Me.columnFhyo1Kingaku1_1CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku1_1CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_1CKbn)
            Me.columnFhyo1Kingaku1_1D = New Global.System.Data.DataColumn("Fhyo1Kingaku1_1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_1D)
            ' Group 1_2 has only C, its flag and D, at ordinals 16, 17 and 18.
            Me.columnFhyo1Kingaku1_2C = New Global.System.Data.DataColumn("Fhyo1Kingaku1_2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_2C)
            Me.columnFhyo1Kingaku1_2CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku1_2CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_2CKbn)
            Me.columnFhyo1Kingaku1_2D = New Global.System.Data.DataColumn("Fhyo1Kingaku1_2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_2D)
            Me.columnFhyo1Kingaku2A = New Global.System.Data.DataColumn("Fhyo1Kingaku2A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku2A)
            Me.columnFhyo1Kingaku2AKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku2AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku2AKbn)
            Me.columnFhyo1Kingaku2B = New Global.System.Data.DataColumn("Fhyo1Kingaku2B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku2B)
            Me.columnFhyo1Kingaku2BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku2BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku2BKbn)
            Me.columnFhyo1Kingaku2C = New Global.System.Data.DataColumn("Fhyo1Kingaku2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku2C)
            Me.columnFhyo1Kingaku2CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku2CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku2CKbn)
            Me.columnFhyo1Kingaku2D = New Global.System.Data.DataColumn("Fhyo1Kingaku2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku2D)
            Me.columnFhyo1Kingaku3A = New Global.System.Data.DataColumn("Fhyo1Kingaku3A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku3A)
            Me.columnFhyo1Kingaku3AKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku3AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku3AKbn)
            Me.columnFhyo1Kingaku3B = New Global.System.Data.DataColumn("Fhyo1Kingaku3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku3B)
            Me.columnFhyo1Kingaku3BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku3BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku3BKbn)
            Me.columnFhyo1Kingaku3C = New Global.System.Data.DataColumn("Fhyo1Kingaku3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku3C)
            Me.columnFhyo1Kingaku3CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku3CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku3CKbn)
            Me.columnFhyo1Kingaku3D = New Global.System.Data.DataColumn("Fhyo1Kingaku3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku3D)
            Me.columnFhyo1Kingaku4A = New Global.System.Data.DataColumn("Fhyo1Kingaku4A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku4A)
            Me.columnFhyo1Kingaku4AKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku4AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku4AKbn)
            Me.columnFhyo1Kingaku4B = New Global.System.Data.DataColumn("Fhyo1Kingaku4B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku4B)
            Me.columnFhyo1Kingaku4BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku4BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku4BKbn)
            Me.columnFhyo1Kingaku4C = New Global.System.Data.DataColumn("Fhyo1Kingaku4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku4C)
            Me.columnFhyo1Kingaku4CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku4CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku4CKbn)
            Me.columnFhyo1Kingaku4D = New Global.System.Data.DataColumn("Fhyo1Kingaku4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku4D)
            ' Group 5 repeats the shape of groups 1 to 4, flags included, at ordinals 40 to 46.
            Me.columnFhyo1Kingaku5A = New Global.System.Data.DataColumn("Fhyo1Kingaku5A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5A)
            Me.columnFhyo1Kingaku5AKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku5AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5AKbn)
            Me.columnFhyo1Kingaku5B = New Global.System.Data.DataColumn("Fhyo1Kingaku5B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5B)
            Me.columnFhyo1Kingaku5BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku5BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5BKbn)
            Me.columnFhyo1Kingaku5C = New Global.System.Data.DataColumn("Fhyo1Kingaku5C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5C)
            Me.columnFhyo1Kingaku5CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku5CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5CKbn)
            Me.columnFhyo1Kingaku5D = New Global.System.Data.DataColumn("Fhyo1Kingaku5D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5D)
            ' Groups 5_1 and 5_2 have no flag columns; their six amounts sit at ordinals 47 to 52.
            Me.columnFhyo1Kingaku5_1A = New Global.System.Data.DataColumn("Fhyo1Kingaku5_1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5_1A)
            Me.columnFhyo1Kingaku5_1B = New Global.System.Data.DataColumn("Fhyo1Kingaku5_1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5_1B)
            Me.columnFhyo1Kingaku5_1C = New Global.System.Data.DataColumn("Fhyo1Kingaku5_1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5_1C)
            Me.columnFhyo1Kingaku5_1D = New Global.System.Data.DataColumn("Fhyo1Kingaku5_1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5_1D)
            Me.columnFhyo1Kingaku5_2C = New Global.System.Data.DataColumn("Fhyo1Kingaku5_2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5_2C)
            Me.columnFhyo1Kingaku5_2D = New Global.System.Data.DataColumn("Fhyo1Kingaku5_2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5_2D)
            ' Groups 6 to 9 each add four amounts, A to D, at ordinals 53 to 68.
            Me.columnFhyo1Kingaku6A = New Global.System.Data.DataColumn("Fhyo1Kingaku6A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku6A)
            Me.columnFhyo1Kingaku6B = New Global.System.Data.DataColumn("Fhyo1Kingaku6B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku6B)
            Me.columnFhyo1Kingaku6C = New Global.System.Data.DataColumn("Fhyo1Kingaku6C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku6C)
            Me.columnFhyo1Kingaku6D = New Global.System.Data.DataColumn("Fhyo1Kingaku6D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku6D)
            Me.columnFhyo1Kingaku7A = New Global.System.Data.DataColumn("Fhyo1Kingaku7A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku7A)
            Me.columnFhyo1Kingaku7B = New Global.System.Data.DataColumn("Fhyo1Kingaku7B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku7B)
            Me.columnFhyo1Kingaku7C = New Global.System.Data.DataColumn("Fhyo1Kingaku7C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku7C)
            Me.columnFhyo1Kingaku7D = New Global.System.Data.DataColumn("Fhyo1Kingaku7D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku7D)
            Me.columnFhyo1Kingaku8A = New Global.System.Data.DataColumn("Fhyo1Kingaku8A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku8A)
            Me.columnFhyo1Kingaku8B = New Global.System.Data.DataColumn("Fhyo1Kingaku8B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku8B)
            Me.columnFhyo1Kingaku8C = New Global.System.Data.DataColumn("Fhyo1Kingaku8C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku8C)
            Me.columnFhyo1Kingaku8D = New Global.System.Data.DataColumn("Fhyo1Kingaku8D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku8D)
            Me.columnFhyo1Kingaku9A = New Global.System.Data.DataColumn("Fhyo1Kingaku9A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku9A)
            Me.columnFhyo1Kingaku9B = New Global.System.Data.DataColumn("Fhyo1Kingaku9B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku9B)
            Me.columnFhyo1Kingaku9C = New Global.System.Data.DataColumn("Fhyo1Kingaku9C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku9C)
            Me.columnFhyo1Kingaku9D = New Global.System.Data.DataColumn("Fhyo1Kingaku9D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku9D)
            ' 10D at ordinal 69. From here on each group either begins at B or holds only D.
            Me.columnFhyo1Kingaku10D = New Global.System.Data.DataColumn("Fhyo1Kingaku10D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku10D)
            Me.columnFhyo1Kingaku11B = New Global.System.Data.DataColumn("Fhyo1Kingaku11B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku11B)
            Me.columnFhyo1Kingaku11BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku11BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku11BKbn)
            Me.columnFhyo1Kingaku11C = New Global.System.Data.DataColumn("Fhyo1Kingaku11C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku11C)
            Me.columnFhyo1Kingaku11CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku11CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku11CKbn)
            Me.columnFhyo1Kingaku11D = New Global.System.Data.DataColumn("Fhyo1Kingaku11D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku11D)
            Me.columnFhyo1Kingaku12B = New Global.System.Data.DataColumn("Fhyo1Kingaku12B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku12B)
            Me.columnFhyo1Kingaku12BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku12BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku12BKbn)
            Me.columnFhyo1Kingaku12C = New Global.System.Data.DataColumn("Fhyo1Kingaku12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku12C)
            Me.columnFhyo1Kingaku12CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku12CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku12CKbn)
            Me.columnFhyo1Kingaku12D = New Global.System.Data.DataColumn("Fhyo1Kingaku12D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku12D)
            Me.columnFhyo1Kingaku13D = New Global.System.Data.DataColumn("Fhyo1Kingaku13D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku13D)
            Me.columnFhyo1Kingaku14B = New Global.System.Data.DataColumn("Fhyo1Kingaku14B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku14B)
            Me.columnFhyo1Kingaku14C = New Global.System.Data.DataColumn("Fhyo1Kingaku14C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku14C)
            Me.columnFhyo1Kingaku14D = New Global.System.Data.DataColumn("Fhyo1Kingaku14D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku14D)
            Me.columnFhyo1Kingaku15B = New Global.System.Data.DataColumn("Fhyo1Kingaku15B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku15B)
            Me.columnFhyo1Kingaku15C = New Global.System.Data.DataColumn("Fhyo1Kingaku15C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku15C)
            Me.columnFhyo1Kingaku15D = New Global.System.Data.DataColumn("Fhyo1Kingaku15D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku15D)
            Me.columnFhyo1Kingaku16D = New Global.System.Data.DataColumn("Fhyo1Kingaku16D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku16D)
            ' RowVersion holds a Byte() value and LastUpdateTime, two columns later, a Date.
            ' Outside code reaches both by name, for example row("RowVersion").
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' Adds a unique constraint named Constraint1 over JimushoID and NaibuID with
            ' isPrimaryKey True, which also makes these two columns the table's PrimaryKey, so
            ' Rows.Find takes a JimushoID and NaibuID pair. Keys ("J1", 1) and ("J1", 2) are both
            ' accepted, while adding ("J1", 1) a second time fails.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' Because DBNull is not allowed here and every cell starts as DBNull, a new row needs
            ' both key values assigned before it is added to the table.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            ' Case-sensitive comparison also applies to the key: "j1" and "J1" are different
            ' JimushoID values and do not collide.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that follows this table's schema, with every cell DBNull. It does
        ''' not appear in Rows until AddT_Shz8perFhyo1IppanRow or Rows.Add is called.
        ''' </summary>
        Public Function NewT_Shz8perFhyo1IppanRow() As T_Shz8perFhyo1IppanRow
            Return CType(Me.NewRow,T_Shz8perFhyo1IppanRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow goes through this override. That is why NewRow and
        ''' NewT_Shz8perFhyo1IppanRow produce a T_Shz8perFhyo1IppanRow rather than a plain DataRow,
        ''' and the cast in NewT_Shz8perFhyo1IppanRow depends on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz8perFhyo1IppanRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class this table creates; it must match the type returned
        ''' by NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz8perFhyo1IppanRow)
        End Function
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once, so the row leaves the table
        ''' outright instead of staying as a Deleted row, and an adapter later sees no deletion for
        ''' it. Calling Delete on the row instead keeps the deletion pending.
        ''' </summary>
        Public Sub RemoveT_Shz8perFhyo1IppanRow(ByVal row As T_Shz8perFhyo1IppanRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class T_Shz8perFhyo1IppanRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table cached when the row is built; every property below reads a column name from
        ''' it.
        ''' </summary>
        Private tableT_Shz8perFhyo1Ippan As T_Shz8perFhyo1IppanDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds for rows built by NewRowFromBuilder of this table type. A row built
            ' for another table would make it throw InvalidCastException.
            Me.tableT_Shz8perFhyo1Ippan = CType(Me.Table,T_Shz8perFhyo1IppanDataTable)
        End Sub
        
        ''' <summary>
        ''' The N-prefixed property exchanges the raw cell as Object, so it can read DBNull and
        ''' store DBNull.Value. The String property next to it can hold neither.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.JimushoIDColumn.ColumnName)
            End Get
            Set
                ' Values written here are converted to the column's String type. Because JimushoID
                ' is part of the key, changing it on a row that is already in the table is checked
                ' against the other rows at once.
                Me(Me.tableT_Shz8perFhyo1Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed view of the same cell as NJimushoID. The getter passes the raw value through
        ''' NullReplace.NStr, so that helper decides what a DBNull cell reads as; callers that must
        ''' detect an unset key read NJimushoID instead.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perFhyo1Ippan.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Integer key cell. If it is still DBNull when the row is added,
        ''' AddT_Shz8perFhyo1IppanRow rejects the row.
        ''' </summary>
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter converts through NullReplace.NInt, and with Option Strict Off the helper's
        ''' result is converted to Integer implicitly. The setter takes an Integer, so this property
        ''' can never clear the cell.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_Shz8perFhyo1Ippan.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw amount cell at ordinal 2. Every amount below comes as the same pair: an N-prefixed
        ''' Object property for access that can see DBNull, and a Decimal property converted by
        ''' NullReplace.NDec.
        ''' </summary>
        Public Property NFhyo1Kingaku1A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Decimal setter always stores a number, so this property can write 0 but never
        ''' DBNull; only NFhyo1Kingaku1A = DBNull.Value empties the cell again.
        ''' </summary>
        Public Property Fhyo1Kingaku1A() As Decimal
            Get
                ' Because the return type is Decimal, a caller of this getter receives either a
                ' number or an exception, never DBNull.
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw flag cell at ordinal 3; it keeps DBNull, True and False apart.
        ''' </summary>
        Public Property NFhyo1Kingaku1AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view through NullReplace.NBool. A DBNull flag and a stored value both come back
        ''' as a plain Boolean, so only NFhyo1Kingaku1AKbn shows whether the flag was ever set.
        ''' </summary>
        Public Property Fhyo1Kingaku1AKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1AKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 4, so row.ItemArray(4) holds the same value as this property returns, as long as
        ''' the column order in InitClass stays as it is.
        ''' </summary>
        Public Property NFhyo1Kingaku1B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off, a caller may pass an Integer or Double here and it is widened
        ''' or converted to Decimal before it is stored; 1500 becomes the Decimal 1500.
        ''' </summary>
        Public Property Fhyo1Kingaku1B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag at ordinal 5, paired by name with Fhyo1Kingaku1B. Writing one of the two never
        ''' changes the other.
        ''' </summary>
        Public Property NFhyo1Kingaku1BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each typed setter raises the table's ColumnChanging, ColumnChanged and RowChanged events
        ''' when the row is in a table, just as writes through the indexer do.
        ''' </summary>
        Public Property Fhyo1Kingaku1BKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1BKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 6. Reading this or any other accessor on a row marked Deleted throws
        ''' DeletedRowInaccessibleException, because there is no current value left to read.
        ''' </summary>
        Public Property NFhyo1Kingaku1C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag at ordinal 7; it is the last flag of group 1. The next flag reachable through a row
        ''' property is Fhyo1Kingaku2AKbn.
        ''' </summary>
        Public Property NFhyo1Kingaku1CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1CKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1CKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 8. This is the last group 1 cell with a row property, and the next property
        ''' jumps to ordinal 19.
        ''' </summary>
        Public Property NFhyo1Kingaku1D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' D amounts never have a flag, so this Decimal is the only row property tied to its
        ''' column.
        ''' </summary>
        Public Property Fhyo1Kingaku1D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 19. The ten cells of groups 1_1 and 1_2 at ordinals 9 to 18 are read through
        ''' row("Fhyo1Kingaku1_1A") and similar names, not through properties.
        ''' </summary>
        Public Property NFhyo1Kingaku2A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku2A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag at ordinal 20, Boolean in the column. Storing DBNull.Value through this Object
        ''' property is the only way to return the flag to its unset state.
        ''' </summary>
        Public Property NFhyo1Kingaku2AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku2AKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2AKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 21. Passing a value of the wrong kind, such as a String that does not parse as a
        ''' number, is rejected by the Decimal column with an exception, and the cell keeps its old
        ''' value.
        ''' </summary>
        Public Property NFhyo1Kingaku2B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku2B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku2BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku2BKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2BKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku2C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 23; its flag NFhyo1Kingaku2CKbn follows at 24, and 2D, without a flag, at 25.
        ''' </summary>
        Public Property Fhyo1Kingaku2C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku2CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku2CKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2CKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku2D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Group 2 ends here at ordinal 25; group 3 repeats the same seven-column shape at ordinals
        ''' 26 to 32.
        ''' </summary>
        Public Property Fhyo1Kingaku2D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku3A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 26. Like every Decimal getter here, it goes through NullReplace.NDec, so an
        ''' unset cell and a stored zero may read alike; NFhyo1Kingaku3A tells them apart.
        ''' </summary>
        Public Property Fhyo1Kingaku3A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku3AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag at ordinal 27. Setting True or False marks a row that was Unchanged as Modified,
        ''' just as any other write does.
        ''' </summary>
        Public Property Fhyo1Kingaku3AKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3AKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku3B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku3B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku3BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku3BKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3BKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku3C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku3C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku3CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku3CKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3CKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku3D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 32, the last cell of group 3.
        ''' </summary>
        Public Property Fhyo1Kingaku3D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Group 4 starts at ordinal 33 and keeps the same pattern of amount, flag, amount, flag,
        ''' amount, flag and D.
        ''' </summary>
        Public Property NFhyo1Kingaku4A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku4A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku4AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag at ordinal 34. Its value is not checked against 4A or any other column.
        ''' </summary>
        Public Property Fhyo1Kingaku4AKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4AKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku4B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku4B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku4BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku4BKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4BKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku4C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku4C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku4CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku4CKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4CKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku4D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 39, the last cell of group 4; after it the flags of group 5 have no row
        ''' properties.
        ''' </summary>
        Public Property Fhyo1Kingaku4D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 40. The next property reads 5B at 42, skipping the 5AKbn flag at 41, which is
        ''' reached only as row("Fhyo1Kingaku5AKbn").
        ''' </summary>
        Public Property NFhyo1Kingaku5A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 42; its flag at 43 is reachable only by name.
        ''' </summary>
        Public Property NFhyo1Kingaku5B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 44; its flag at 45 is reachable only by name.
        ''' </summary>
        Public Property NFhyo1Kingaku5C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku5C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku5D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 46. After it come groups 5_1 and 5_2 at 47 to 52, which have no row properties,
        ''' so the next property jumps to 6A at 53.
        ''' </summary>
        Public Property Fhyo1Kingaku5D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 53. From here to 9D the pairs follow the columns one by one, and no flag
        ''' property appears between them.
        ''' </summary>
        Public Property NFhyo1Kingaku6A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku6A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku6B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku6B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku6C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku6C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku6D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 56. With no flag in groups 6 to 9, a typed setter here affects exactly one cell.
        ''' </summary>
        Public Property Fhyo1Kingaku6D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Group 7 at ordinals 57 to 60. A detached row from NewT_Shz8perFhyo1IppanRow can be
        ''' filled through these properties before it is added; the key check runs only when it
        ''' joins the table.
        ''' </summary>
        Public Property NFhyo1Kingaku7A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku7A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku7B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku7B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku7C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku7C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku7D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 60, the last cell of group 7.
        ''' </summary>
        Public Property Fhyo1Kingaku7D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Group 8 at ordinals 61 to 64.
        ''' </summary>
        Public Property NFhyo1Kingaku8A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku8A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku8B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku8B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku8C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku8C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku8D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 64, the last cell of group 8.
        ''' </summary>
        Public Property Fhyo1Kingaku8D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Group 9 at ordinals 65 to 68, the last four-amount group.
        ''' </summary>
        Public Property NFhyo1Kingaku9A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku9A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku9B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku9B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku9C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku9C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku9D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 68. The next properties move to groups that hold only D or start at B.
        ''' </summary>
        Public Property Fhyo1Kingaku9D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 69 and the only cell of group 10.
        ''' </summary>
        Public Property NFhyo1Kingaku10D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku10DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku10D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku10DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 70. Group 11 starts at B, and its B and C amounts both have flags with row
        ''' properties.
        ''' </summary>
        Public Property NFhyo1Kingaku11B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku11B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag at ordinal 71, one of the few flags past group 4 that has a row property.
        ''' </summary>
        Public Property NFhyo1Kingaku11BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of the flag at ordinal 71 through NullReplace.NBool; its setter stores True
        ''' or False and cannot clear the cell.
        ''' </summary>
        Public Property Fhyo1Kingaku11BKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11BKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku11C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku11C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku11CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag at ordinal 73, paired by name with Fhyo1Kingaku11C at 72.
        ''' </summary>
        Public Property Fhyo1Kingaku11CKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11CKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku11D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 74, the last cell of group 11.
        ''' </summary>
        Public Property Fhyo1Kingaku11D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku11DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 75. Group 12 has the same B, flag, C, flag, D shape as group 11, at ordinals 75
        ''' to 79.
        ''' </summary>
        Public Property NFhyo1Kingaku12B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku12B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku12BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag at ordinal 76.
        ''' </summary>
        Public Property Fhyo1Kingaku12BKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12BKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku12C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku12C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku12CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag at ordinal 78; this is the last flag in the table.
        ''' </summary>
        Public Property Fhyo1Kingaku12CKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12CKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku12D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 79, the last cell of group 12.
        ''' </summary>
        Public Property Fhyo1Kingaku12D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku12DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 80 and the only cell of group 13.
        ''' </summary>
        Public Property NFhyo1Kingaku13D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku13DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku13DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku13D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku13DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku13DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 81. Groups 14 and 15 hold B, C and D amounts without flags.
        ''' </summary>
        Public Property NFhyo1Kingaku14B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku14B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku14BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku14C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku14C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku14CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku14D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku14DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku14DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 83, the last cell of group 14.
        ''' </summary>
        Public Property Fhyo1Kingaku14D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku14DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku14DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 84; group 15 runs to 86.
        ''' </summary>
        Public Property NFhyo1Kingaku15B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku15BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku15B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku15BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku15C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku15CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku15C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku15CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo1Kingaku15D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku15DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku15DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 86, the last cell of group 15.
        ''' </summary>
        Public Property Fhyo1Kingaku15D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku15DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku15DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 87 and the only cell of group 16, which is also the last amount column.
        ''' </summary>
        Public Property NFhyo1Kingaku16D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku16DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last Decimal pair. RowVersion at 88 and LastUpdateTime at 90 have no row properties
        ''' and are read as row("RowVersion") and row("LastUpdateTime").
        ''' </summary>
        Public Property Fhyo1Kingaku16D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku16DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo1Ippan.Fhyo1Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other columns, this one has only a typed String property; reading it through
        ''' NullReplace.NStr hides whether the cell is DBNull, and the setter cannot store DBNull.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perFhyo1Ippan.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                ' Writing here changes only this cell; nothing in this row keeps LastUpdateTime or
                ' RowVersion in step with it.
                Me(Me.tableT_Shz8perFhyo1Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
    End Class
End Class
