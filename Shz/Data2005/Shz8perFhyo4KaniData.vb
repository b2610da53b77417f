Option Strict Off
Option Explicit On

'''<summary>
'''Shz8perFhyo4KaniData の型付きデータセット（テーブル T_Shz8perFhyo4Kani）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class Shz8perFhyo4KaniData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Defines a typed DataSet whose single table, T_Shz8perFhyo4Kani, has 73 columns: the key pair
    ''' JimushoID (String) and NaibuID (Integer), numbered Decimal amounts with Boolean Kbn flags
    ''' beside some of them, and RowVersion, LastUpdateUserID and LastUpdateTime. The dataset
    ''' creates the table in InitClass, caches it in a field, and re-reads that field through
    ''' InitVars after Clone or whenever a table or relation is removed. The table creates its
    ''' columns in InitClass, caches them in fields, and binds those fields again by name in
    ''' InitVars after its own Clone. Rows reach their cells by column name: most cells have a typed
    ''' property converted through NullReplace, and many also have an N-prefixed Object property
    ''' that returns the raw cell.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz8perFhyo4KaniData"
    
    ''' <summary>
    ''' Set by InitClass and refreshed by InitVars. After the constructor's handler has seen the
    ''' table removed, it is Nothing and the T_Shz8perFhyo4Kani property returns Nothing.
    ''' </summary>
    Private tableT_Shz8perFhyo4Kani As T_Shz8perFhyo4KaniDataTable
    
    ''' <summary>
    ''' InitClass runs between BeginInit and EndInit. The SchemaChanged handler is attached only
    ''' after the table has been added, so construction itself never re-runs InitVars.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler instance is shared by the Tables and Relations collections. Removing either
        ' a table or a relation triggers the same re-read of the table field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Hands out the cached reference without a name lookup. It is only as current as the last
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property T_Shz8perFhyo4Kani() As T_Shz8perFhyo4KaniDataTable
        Get
            Return Me.tableT_Shz8perFhyo4Kani
        End Get
    End Property
    
    ''' <summary>
    ''' Builds the same schema as the public constructor but hooks no SchemaChanged handler, so
    ''' removing the table later leaves the cached field unchanged unless InitVars is called.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone supplies the copy's own table objects, so the copy's typed field is bound
    ''' again by name before the copy is returned. Skipping InitVars would leave T_Shz8perFhyo4Kani
    ''' on the copy not returning the table it actually contains.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Shz8perFhyo4KaniData = CType(MyBase.Clone,Shz8perFhyo4KaniData)
        cln.InitVars
        ' SchemaSerializationMode is copied by hand, so the copy writes its schema the same way as
        ' the original.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Always passes True, so the table's column fields are refreshed together with the dataset's
    ''' table field.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' If no table has the name, the field becomes Nothing and the nested call is skipped. If a
    ''' table has the name but is not a T_Shz8perFhyo4KaniDataTable, the CType throws
    ''' InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_Shz8perFhyo4Kani = CType(MyBase.Tables("T_Shz8perFhyo4Kani"),T_Shz8perFhyo4KaniDataTable)
        If (initTable = true) Then
            ' Checked because a removed table leaves the lookup returning Nothing, and calling
            ' InitVars on it would throw NullReferenceException.
            If (Not (Me.tableT_Shz8perFhyo4Kani) Is Nothing) Then
                Me.tableT_Shz8perFhyo4Kani.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' DataSetName equals TypeDataSetId. EnforceConstraints True makes the table's key constraint
    ''' throw at the add or edit that breaks it. IncludeSchema makes serialized output carry the
    ''' full schema.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "Shz8perFhyo4KaniData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table constructor has already created all 73 columns and the key constraint by the
        ' time Tables.Add runs.
        Me.tableT_Shz8perFhyo4Kani = New T_Shz8perFhyo4KaniDataTable()
        MyBase.Tables.Add(Me.tableT_Shz8perFhyo4Kani)
        ' Set after the table is added. The table also sets CaseSensitive True in its own
        ' InitClass, so key comparisons treat "a01" and "A01" as different.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Only Remove actions re-run InitVars. Example: removing T_Shz8perFhyo4Kani from Tables makes
    ''' the lookup return Nothing, so the typed property then returns Nothing instead of the
    ''' detached table.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_Shz8perFhyo4KaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz8perFhyo4KaniRow)
        ''' <summary>
        ''' Key column field. Like every column field here, it is filled by InitClass on a new table
        ''' and by InitVars after Clone; if InitVars finds no column with the name, the field
        ''' becomes Nothing and row properties that use it throw NullReferenceException.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Second key column field. Together with JimushoID it forms the primary key that InitClass
        ''' declares.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Amount fields follow the naming Fhyo4Kingaku plus a number plus a letter A to D. A field
        ''' with a Kbn suffix is the Boolean flag for the amount of the same number and letter.
        ''' </summary>
        Private columnFhyo4Kingaku1A As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku1B As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku1C As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku1CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku1D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Fhyo4Kingaku1DKbn is the only Kbn field that belongs to a D amount.
        ''' </summary>
        Private columnFhyo4Kingaku1DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku2A As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku2AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku2B As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku2BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku2C As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku2CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku2D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Number 3 has four plain amounts, A to D, and no flags.
        ''' </summary>
        Private columnFhyo4Kingaku3A As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku3B As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku3C As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku3D As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku4A As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku4AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku4B As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku4BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku4C As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku4CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku4D As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku5A As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku5AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku5B As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku5BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku5C As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku5CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku5D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Numbers 6 to 9 each have plain A to D amounts with no flags.
        ''' </summary>
        Private columnFhyo4Kingaku6A As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku6B As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku6C As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku6D As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku7A As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku7B As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku7C As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku7D As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku8A As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku8B As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku8C As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku8D As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku9A As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku9B As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku9C As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku9D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Number 10 consists of the D amount alone.
        ''' </summary>
        Private columnFhyo4Kingaku10D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Numbers 11 and 12 start at B: B and C each carry a flag, and D is plain.
        ''' </summary>
        Private columnFhyo4Kingaku11B As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku11BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku11C As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku11CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku11D As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku12B As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku12BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku12C As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku12CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku12D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Number 13 is a lone D amount; numbers 14 and 15 have plain B, C and D; number 16 is a
        ''' lone D again.
        ''' </summary>
        Private columnFhyo4Kingaku13D As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku14B As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku14C As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku14D As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku15B As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku15C As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku15D As Global.System.Data.DataColumn
        
        Private columnFhyo4Kingaku16D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte() column, created after every amount column.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is assigned before InitClass, so the dataset's lookup by "T_Shz8perFhyo4Kani"
        ''' matches from the moment the table exists.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz8perFhyo4Kani"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings only; it builds no columns and leaves every column field
        ''' Nothing until InitVars runs. The source table must belong to a DataSet, because
        ''' table.DataSet is read in each comparison. CaseSensitive, Locale and Namespace are copied
        ''' only when they differ from that dataset's values.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString names rather than as CultureInfo
            ' objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they match the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Column accessors return the cached fields directly. They reflect the current schema only
        ''' after InitClass or, for a clone, InitVars.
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
        
        ''' <summary>
        ''' Number 1 accessors come in amount/flag pairs, A to D: the amount at even ordinals 2, 4,
        ''' 6 and 8 and its flag at the next odd ordinal.
        ''' </summary>
        Public ReadOnly Property Fhyo4Kingaku1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku1A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku1AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku1AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku1B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku1BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku1BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku1C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku1CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku1CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku1D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku1DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku1DKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Number 2 uses ordinals 10 to 16: A, B and C each followed by their flag, then a plain D
        ''' at 16.
        ''' </summary>
        Public ReadOnly Property Fhyo4Kingaku2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku2A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku2AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku2AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku2B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku2BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku2BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku2C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku2CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku2CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku2D
            End Get
        End Property
        
        ''' <summary>
        ''' Number 3 occupies ordinals 17 to 20 with no flags.
        ''' </summary>
        Public ReadOnly Property Fhyo4Kingaku3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku3A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku3B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku3C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku3D
            End Get
        End Property
        
        ''' <summary>
        ''' Number 4 spans ordinals 21 to 27, with flags right after 4A, 4B and 4C.
        ''' </summary>
        Public ReadOnly Property Fhyo4Kingaku4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku4A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku4AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku4AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku4B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku4BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku4BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku4C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku4CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku4CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku4D
            End Get
        End Property
        
        ''' <summary>
        ''' Number 5 mirrors number 4 at ordinals 28 to 34.
        ''' </summary>
        Public ReadOnly Property Fhyo4Kingaku5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku5A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku5AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku5AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku5B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku5BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku5BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku5C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku5CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku5CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku5DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku5D
            End Get
        End Property
        
        ''' <summary>
        ''' Numbers 6 to 9 are sixteen consecutive plain amounts at ordinals 35 to 50.
        ''' </summary>
        Public ReadOnly Property Fhyo4Kingaku6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku6A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku6B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku6CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku6C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku6DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku6D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku7A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku7BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku7B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku7CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku7C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku7DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku7D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku8A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku8B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku8C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku8D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku9A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku9B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku9C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku9D
            End Get
        End Property
        
        ''' <summary>
        ''' 10D sits at ordinal 51, between 9D and 11B.
        ''' </summary>
        Public ReadOnly Property Fhyo4Kingaku10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku10D
            End Get
        End Property
        
        ''' <summary>
        ''' Number 11 covers ordinals 52 to 56 (11B, 11BKbn, 11C, 11CKbn, 11D), and number 12
        ''' repeats that layout at 57 to 61.
        ''' </summary>
        Public ReadOnly Property Fhyo4Kingaku11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku11B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku11BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku11BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku11C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku11CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku11CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku11DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku11D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku12B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku12BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku12BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku12C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku12CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku12CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku12DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku12D
            End Get
        End Property
        
        ''' <summary>
        ''' 13D is at ordinal 62. Numbers 14 and 15 hold B, C and D at 63 to 65 and 66 to 68, and
        ''' 16D closes the amounts at 69.
        ''' </summary>
        Public ReadOnly Property Fhyo4Kingaku13DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku13D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku14B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku14C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku14DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku14D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku15B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku15C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku15DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku15D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4Kingaku16DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4Kingaku16D
            End Get
        End Property
        
        ''' <summary>
        ''' Column for the last-update user, at ordinal 71 after RowVersion.
        ''' </summary>
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Equals Rows.Count; rows dropped through RemoveT_Shz8perFhyo4KaniRow no longer count.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Throws IndexOutOfRangeException unless 0 &lt;= index &lt; Count. The cast holds for rows
        ''' this table created, because NewRowFromBuilder returns only the typed row class.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz8perFhyo4KaniRow
            Get
                Return CType(Me.Rows(index),T_Shz8perFhyo4KaniRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row should come from NewT_Shz8perFhyo4KaniRow on this table. DataRowCollection.Add
        ''' rejects rows already in a table. A DBNull key cell throws NoNullAllowedException, and a
        ''' duplicate key pair throws ConstraintException.
        ''' </summary>
        Public Overloads Sub AddT_Shz8perFhyo4KaniRow(ByVal row As T_Shz8perFhyo4KaniRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The base Clone creates the copy through CreateInstance and gives it this table's
        ''' columns. The copy's column fields are then bound again by name so that its accessors and
        ''' row properties point at the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz8perFhyo4KaniDataTable = CType(MyBase.Clone,T_Shz8perFhyo4KaniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returns a table built by the public constructor, so the instance already has the full
        ''' column set and key constraint before the base class uses it.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz8perFhyo4KaniDataTable()
        End Function
        
        ''' <summary>
        ''' Binds every column field again by looking its name up in Columns. A name that is not
        ''' found leaves Nothing in that field instead of throwing. The names must match those
        ''' created in InitClass, for example "Fhyo4Kingaku1AKbn".
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo4Kingaku1A = MyBase.Columns("Fhyo4Kingaku1A")
            Me.columnFhyo4Kingaku1AKbn = MyBase.Columns("Fhyo4Kingaku1AKbn")
            Me.columnFhyo4Kingaku1B = MyBase.Columns("Fhyo4Kingaku1B")
            Me.columnFhyo4Kingaku1BKbn = MyBase.Columns("Fhyo4Kingaku1BKbn")
            Me.columnFhyo4Kingaku1C = MyBase.Columns("Fhyo4Kingaku1C")
            Me.columnFhyo4Kingaku1CKbn = MyBase.Columns("Fhyo4Kingaku1CKbn")
            Me.columnFhyo4Kingaku1D = MyBase.Columns("Fhyo4Kingaku1D")
            Me.columnFhyo4Kingaku1DKbn = MyBase.Columns("Fhyo4Kingaku1DKbn")
            Me.columnFhyo4Kingaku2A = MyBase.Columns("Fhyo4Kingaku2A")
            Me.columnFhyo4Kingaku2AKbn = MyBase.Columns("Fhyo4Kingaku2AKbn")
            Me.columnFhyo4Kingaku2B = MyBase.Columns("Fhyo4Kingaku2B")
            Me.columnFhyo4Kingaku2BKbn = MyBase.Columns("Fhyo4Kingaku2BKbn")
            Me.columnFhyo4Kingaku2C = MyBase.Columns("Fhyo4Kingaku2C")
            Me.columnFhyo4Kingaku2CKbn = MyBase.Columns("Fhyo4Kingaku2CKbn")
            Me.columnFhyo4Kingaku2D = MyBase.Columns("Fhyo4Kingaku2D")
            Me.columnFhyo4Kingaku3A = MyBase.Columns("Fhyo4Kingaku3A")
            Me.columnFhyo4Kingaku3B = MyBase.Columns("Fhyo4Kingaku3B")
            Me.columnFhyo4Kingaku3C = MyBase.Columns("Fhyo4Kingaku3C")
            Me.columnFhyo4Kingaku3D = MyBase.Columns("Fhyo4Kingaku3D")
            Me.columnFhyo4Kingaku4A = MyBase.Columns("Fhyo4Kingaku4A")
            Me.columnFhyo4Kingaku4AKbn = MyBase.Columns("Fhyo4Kingaku4AKbn")
            Me.columnFhyo4Kingaku4B = MyBase.Columns("Fhyo4Kingaku4B")
            Me.columnFhyo4Kingaku4BKbn = MyBase.Columns("Fhyo4Kingaku4BKbn")
            Me.columnFhyo4Kingaku4C = MyBase.Columns("Fhyo4Kingaku4C")
            Me.columnFhyo4Kingaku4CKbn = MyBase.Columns("Fhyo4Kingaku4CKbn")
            Me.columnFhyo4Kingaku4D = MyBase.Columns("Fhyo4Kingaku4D")
            Me.columnFhyo4Kingaku5A = MyBase.Columns("Fhyo4Kingaku5A")
            Me.columnFhyo4Kingaku5AKbn = MyBase.Columns("Fhyo4Kingaku5AKbn")
            Me.columnFhyo4Kingaku5B = MyBase.Columns("Fhyo4Kingaku5B")
            Me.columnFhyo4Kingaku5BKbn = MyBase.Columns("Fhyo4Kingaku5BKbn")
            Me.columnFhyo4Kingaku5C = MyBase.Columns("Fhyo4Kingaku5C")
            Me.columnFhyo4Kingaku5CKbn = MyBase.Columns("Fhyo4Kingaku5CKbn")
            Me.columnFhyo4Kingaku5D = MyBase.Columns("Fhyo4Kingaku5D")
            Me.columnFhyo4Kingaku6A = MyBase.Columns("Fhyo4Kingaku6A")
            Me.columnFhyo4Kingaku6B = MyBase.Columns("Fhyo4Kingaku6B")
            Me.columnFhyo4Kingaku6C = MyBase.Columns("Fhyo4Kingaku6C")
            Me.columnFhyo4Kingaku6D = MyBase.Columns("Fhyo4Kingaku6D")
            Me.columnFhyo4Kingaku7A = MyBase.Columns("Fhyo4Kingaku7A")
            Me.columnFhyo4Kingaku7B = MyBase.Columns("Fhyo4Kingaku7B")
            Me.columnFhyo4Kingaku7C = MyBase.Columns("Fhyo4Kingaku7C")
            Me.columnFhyo4Kingaku7D = MyBase.Columns("Fhyo4Kingaku7D")
            Me.columnFhyo4Kingaku8A = MyBase.Columns("Fhyo4Kingaku8A")
            Me.columnFhyo4Kingaku8B = MyBase.Columns("Fhyo4Kingaku8B")
            Me.columnFhyo4Kingaku8C = MyBase.Columns("Fhyo4Kingaku8C")
            Me.columnFhyo4Kingaku8D = MyBase.Columns("Fhyo4Kingaku8D")
            Me.columnFhyo4Kingaku9A = MyBase.Columns("Fhyo4Kingaku9A")
            Me.columnFhyo4Kingaku9B = MyBase.Columns("Fhyo4Kingaku9B")
            Me.columnFhyo4Kingaku9C = MyBase.Columns("Fhyo4Kingaku9C")
            Me.columnFhyo4Kingaku9D = MyBase.Columns("Fhyo4Kingaku9D")
            Me.columnFhyo4Kingaku10D = MyBase.Columns("Fhyo4Kingaku10D")
            Me.columnFhyo4Kingaku11B = MyBase.Columns("Fhyo4Kingaku11B")
            Me.columnFhyo4Kingaku11BKbn = MyBase.Columns("Fhyo4Kingaku11BKbn")
            Me.columnFhyo4Kingaku11C = MyBase.Columns("Fhyo4Kingaku11C")
            Me.columnFhyo4Kingaku11CKbn = MyBase.Columns("Fhyo4Kingaku11CKbn")
            Me.columnFhyo4Kingaku11D = MyBase.Columns("Fhyo4Kingaku11D")
            Me.columnFhyo4Kingaku12B = MyBase.Columns("Fhyo4Kingaku12B")
            Me.columnFhyo4Kingaku12BKbn = MyBase.Columns("Fhyo4Kingaku12BKbn")
            Me.columnFhyo4Kingaku12C = MyBase.Columns("Fhyo4Kingaku12C")
            Me.columnFhyo4Kingaku12CKbn = MyBase.Columns("Fhyo4Kingaku12CKbn")
            Me.columnFhyo4Kingaku12D = MyBase.Columns("Fhyo4Kingaku12D")
            Me.columnFhyo4Kingaku13D = MyBase.Columns("Fhyo4Kingaku13D")
            Me.columnFhyo4Kingaku14B = MyBase.Columns("Fhyo4Kingaku14B")
            Me.columnFhyo4Kingaku14C = MyBase.Columns("Fhyo4Kingaku14C")
            Me.columnFhyo4Kingaku14D = MyBase.Columns("Fhyo4Kingaku14D")
            Me.columnFhyo4Kingaku15B = MyBase.Columns("Fhyo4Kingaku15B")
            Me.columnFhyo4Kingaku15C = MyBase.Columns("Fhyo4Kingaku15C")
            Me.columnFhyo4Kingaku15D = MyBase.Columns("Fhyo4Kingaku15D")
            Me.columnFhyo4Kingaku16D = MyBase.Columns("Fhyo4Kingaku16D")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Adds the columns in a fixed order that also fixes their ordinals: the key pair at 0 and
        ''' 1, amounts and flags from 2 to 69, RowVersion at 70, LastUpdateUserID at 71 and
        ''' LastUpdateTime at 72. No column gets an expression or a default value, so every cell of
        ''' a new row starts as DBNull. The key constraint is added only after both key columns
        ''' exist.
        ''' </summary>
        Private Sub InitClass()
            ' JimushoID becomes ordinal 0 and holds String values.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            ' NaibuID becomes ordinal 1 and holds Integer values.
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            ' Amounts are Decimal, which keeps values such as 0.1 exact, unlike Double.
            ' Fhyo4Kingaku1A is the first column after the key pair, at ordinal 2.
            Me.columnFhyo4Kingaku1A = New Global.System.Data.DataColumn("Fhyo4Kingaku1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku1A)
            ' Flags are Boolean. Each one is added directly after the amount it is named for, here
            ' 1A at 2 and 1AKbn at 3.
            Me.columnFhyo4Kingaku1AKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku1AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku1AKbn)
            Me.columnFhyo4Kingaku1B = New Global.System.Data.DataColumn("Fhyo4Kingaku1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku1B)
            Me.columnFhyo4Kingaku1BKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku1BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku1BKbn)
            Me.columnFhyo4Kingaku1C = New Global.System.Data.DataColumn("Fhyo4Kingaku1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku1C)
            Me.columnFhyo4Kingaku1CKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku1CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku1CKbn)
            Me.columnFhyo4Kingaku1D = New Global.System.Data.DataColumn("Fhyo4Kingaku1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku1D)
            ' 1DKbn at ordinal 9 is the one flag that follows a D amount.
            Me.columnFhyo4Kingaku1DKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku1DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku1DKbn)
            Me.columnFhyo4Kingaku2A = New Global.System.Data.DataColumn("Fhyo4Kingaku2A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku2A)
            Me.columnFhyo4Kingaku2AKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku2AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku2AKbn)
            Me.columnFhyo4Kingaku2B = New Global.System.Data.DataColumn("Fhyo4Kingaku2B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku2B)
            Me.columnFhyo4Kingaku2BKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku2BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku2BKbn)
            Me.columnFhyo4Kingaku2C = New Global.System.Data.DataColumn("Fhyo4Kingaku2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku2C)
            Me.columnFhyo4Kingaku2CKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku2CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku2CKbn)
            ' 2D at ordinal 16 closes number 2 without a flag.
            Me.columnFhyo4Kingaku2D = New Global.System.Data.DataColumn("Fhyo4Kingaku2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku2D)
            ' Number 3 adds four plain Decimal columns, ordinals 17 to 20.
            Me.columnFhyo4Kingaku3A = New Global.System.Data.DataColumn("Fhyo4Kingaku3A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku3A)
            Me.columnFhyo4Kingaku3B = New Global.System.Data.DataColumn("Fhyo4Kingaku3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku3B)
            Me.columnFhyo4Kingaku3C = New Global.System.Data.DataColumn("Fhyo4Kingaku3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku3C)
            Me.columnFhyo4Kingaku3D = New Global.System.Data.DataColumn("Fhyo4Kingaku3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku3D)
            ' Number 4 starts at ordinal 21, with a flag after each of A, B and C.
            Me.columnFhyo4Kingaku4A = New Global.System.Data.DataColumn("Fhyo4Kingaku4A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku4A)
            Me.columnFhyo4Kingaku4AKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku4AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku4AKbn)
            Me.columnFhyo4Kingaku4B = New Global.System.Data.DataColumn("Fhyo4Kingaku4B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku4B)
            Me.columnFhyo4Kingaku4BKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku4BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku4BKbn)
            Me.columnFhyo4Kingaku4C = New Global.System.Data.DataColumn("Fhyo4Kingaku4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku4C)
            Me.columnFhyo4Kingaku4CKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku4CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku4CKbn)
            Me.columnFhyo4Kingaku4D = New Global.System.Data.DataColumn("Fhyo4Kingaku4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku4D)
            ' Number 5 starts at ordinal 28 with the same flag pattern as number 4.
            Me.columnFhyo4Kingaku5A = New Global.System.Data.DataColumn("Fhyo4Kingaku5A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku5A)
            Me.columnFhyo4Kingaku5AKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku5AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku5AKbn)
            Me.columnFhyo4Kingaku5B = New Global.System.Data.DataColumn("Fhyo4Kingaku5B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku5B)
            Me.columnFhyo4Kingaku5BKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku5BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku5BKbn)
            Me.columnFhyo4Kingaku5C = New Global.System.Data.DataColumn("Fhyo4Kingaku5C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku5C)
            Me.columnFhyo4Kingaku5CKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku5CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku5CKbn)
            Me.columnFhyo4Kingaku5D = New Global.System.Data.DataColumn("Fhyo4Kingaku5D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku5D)
            ' Numbers 6 to 9 are added as sixteen plain Decimals, 6A at 35 through 9D at 50.
            Me.columnFhyo4Kingaku6A = New Global.System.Data.DataColumn("Fhyo4Kingaku6A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku6A)
            Me.columnFhyo4Kingaku6B = New Global.System.Data.DataColumn("Fhyo4Kingaku6B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku6B)
            Me.columnFhyo4Kingaku6C = New Global.System.Data.DataColumn("Fhyo4Kingaku6C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku6C)
            Me.columnFhyo4Kingaku6D = New Global.System.Data.DataColumn("Fhyo4Kingaku6D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku6D)
            Me.columnFhyo4Kingaku7A = New Global.System.Data.DataColumn("Fhyo4Kingaku7A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku7A)
            Me.columnFhyo4Kingaku7B = New Global.System.Data.DataColumn("Fhyo4Kingaku7B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku7B)
            Me.columnFhyo4Kingaku7C = New Global.System.Data.DataColumn("Fhyo4Kingaku7C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku7C)
            Me.columnFhyo4Kingaku7D = New Global.System.Data.DataColumn("Fhyo4Kingaku7D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku7D)
            Me.columnFhyo4Kingaku8A = New Global.System.Data.DataColumn("Fhyo4Kingaku8A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku8A)
            Me.columnFhyo4Kingaku8B = New Global.System.Data.DataColumn("Fhyo4Kingaku8B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku8B)
            Me.columnFhyo4Kingaku8C = New Global.System.Data.DataColumn("Fhyo4Kingaku8C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku8C)
            Me.columnFhyo4Kingaku8D = New Global.System.Data.DataColumn("Fhyo4Kingaku8D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku8D)
            Me.columnFhyo4Kingaku9A = New Global.System.Data.DataColumn("Fhyo4Kingaku9A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku9A)
            Me.columnFhyo4Kingaku9B = New Global.System.Data.DataColumn("Fhyo4Kingaku9B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku9B)
            Me.columnFhyo4Kingaku9C = New Global.System.Data.DataColumn("Fhyo4Kingaku9C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku9C)
            Me.columnFhyo4Kingaku9D = New Global.System.Data.DataColumn("Fhyo4Kingaku9D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku9D)
            ' 10D is the only column for number 10, at ordinal 51.
            Me.columnFhyo4Kingaku10D = New Global.System.Data.DataColumn("Fhyo4Kingaku10D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku10D)
            ' Number 11 starts at B (ordinal 52); its B and C carry flags.
            Me.columnFhyo4Kingaku11B = New Global.System.Data.DataColumn("Fhyo4Kingaku11B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku11B)
            Me.columnFhyo4Kingaku11BKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku11BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku11BKbn)
            Me.columnFhyo4Kingaku11C = New Global.System.Data.DataColumn("Fhyo4Kingaku11C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku11C)
            Me.columnFhyo4Kingaku11CKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku11CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku11CKbn)
            Me.columnFhyo4Kingaku11D = New Global.System.Data.DataColumn("Fhyo4Kingaku11D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku11D)
            ' Number 12 repeats number 11's layout from ordinal 57.
            Me.columnFhyo4Kingaku12B = New Global.System.Data.DataColumn("Fhyo4Kingaku12B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku12B)
            Me.columnFhyo4Kingaku12BKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku12BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku12BKbn)
            Me.columnFhyo4Kingaku12C = New Global.System.Data.DataColumn("Fhyo4Kingaku12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku12C)
            Me.columnFhyo4Kingaku12CKbn = New Global.System.Data.DataColumn("Fhyo4Kingaku12CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku12CKbn)
            Me.columnFhyo4Kingaku12D = New Global.System.Data.DataColumn("Fhyo4Kingaku12D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku12D)
            ' 13D alone at ordinal 62.
            Me.columnFhyo4Kingaku13D = New Global.System.Data.DataColumn("Fhyo4Kingaku13D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku13D)
            ' Number 14 has plain B, C and D at ordinals 63 to 65.
            Me.columnFhyo4Kingaku14B = New Global.System.Data.DataColumn("Fhyo4Kingaku14B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku14B)
            Me.columnFhyo4Kingaku14C = New Global.System.Data.DataColumn("Fhyo4Kingaku14C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku14C)
            Me.columnFhyo4Kingaku14D = New Global.System.Data.DataColumn("Fhyo4Kingaku14D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku14D)
            ' Number 15 has plain B, C and D at ordinals 66 to 68.
            Me.columnFhyo4Kingaku15B = New Global.System.Data.DataColumn("Fhyo4Kingaku15B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku15B)
            Me.columnFhyo4Kingaku15C = New Global.System.Data.DataColumn("Fhyo4Kingaku15C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku15C)
            Me.columnFhyo4Kingaku15D = New Global.System.Data.DataColumn("Fhyo4Kingaku15D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku15D)
            ' 16D at ordinal 69 is the last amount column.
            Me.columnFhyo4Kingaku16D = New Global.System.Data.DataColumn("Fhyo4Kingaku16D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4Kingaku16D)
            ' RowVersion at ordinal 70 holds a Byte() array or DBNull.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            ' LastUpdateUserID at ordinal 71 is a String column.
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            ' Date in VB is System.DateTime; this column is the last ordinal, 72.
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The True argument makes this unique constraint the table's primary key, so
            ' Rows.Find(New Object() {"A01", 5}) locates a row by JimushoID and NaibuID. A second
            ' row with the same pair throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' Both key parts are non-nullable, so a row whose JimushoID or NaibuID is DBNull
            ' cannot be added.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            ' Case-sensitive comparison applies to the key as well: "A01" with 5 and "a01" with 5
            ' count as two distinct keys.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that is not in Rows until AddT_Shz8perFhyo4KaniRow. All of
        ''' its cells start as DBNull, so both key cells must be set before the add, or it throws
        ''' NoNullAllowedException.
        ''' </summary>
        Public Function NewT_Shz8perFhyo4KaniRow() As T_Shz8perFhyo4KaniRow
            Return CType(Me.NewRow,T_Shz8perFhyo4KaniRow)
        End Function
        
        ''' <summary>
        ''' Called by the base class each time NewRow builds a row, which is why rows of this table
        ''' are always T_Shz8perFhyo4KaniRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz8perFhyo4KaniRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base, matching what NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz8perFhyo4KaniRow)
        End Function
        
        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so no pending deletion
        ''' is left for a later update to send. Passing a row that is not in this table throws.
        ''' </summary>
        Public Sub RemoveT_Shz8perFhyo4KaniRow(ByVal row As T_Shz8perFhyo4KaniRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class T_Shz8perFhyo4KaniRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table. Every property below reaches its column through this reference by
        ''' ColumnName.
        ''' </summary>
        Private tableT_Shz8perFhyo4Kani As T_Shz8perFhyo4KaniDataTable
        
        ''' <summary>
        ''' Only NewRowFromBuilder of this table creates these rows, so Me.Table is a
        ''' T_Shz8perFhyo4KaniDataTable and the cast succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz8perFhyo4Kani = CType(Me.Table,T_Shz8perFhyo4KaniDataTable)
        End Sub
        
        ''' <summary>
        ''' Raw key access. The getter returns DBNull.Value while the cell is unset. The setter
        ''' accepts any object, and the String column converts it or rejects it with
        ''' ArgumentException.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NullReplace.NStr converts the raw cell before it is returned as String. Writing a key on
        ''' a row already in the table is checked at once: if another row holds "A01" with 5,
        ''' setting this row to the same pair throws ConstraintException.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perFhyo4Kani.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object form of NaibuID. Because the column is Integer, a value such as "12" converts on
        ''' store, while "x" is rejected.
        ''' </summary>
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read through NullReplace.NInt. The Integer setter always stores a number, 0 when Nothing
        ''' is assigned in VB, and never DBNull.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_Shz8perFhyo4Kani.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell at ordinal 2. It reads DBNull.Value on a new row, because InitClass gives the
        ''' amount columns no default.
        ''' </summary>
        Public Property NFhyo4Kingaku1A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter converts through NullReplace.NDec. The setter stores the Decimal as is, so
        ''' assigning 1234.5D keeps 1234.5 exactly. It can set the cell but never clear it.
        ''' </summary>
        Public Property Fhyo4Kingaku1A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw flag at ordinal 3, where DBNull.Value stays distinguishable from False.
        ''' </summary>
        Public Property NFhyo4Kingaku1AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NullReplace.NBool converts the raw flag. Assignments store True or False and never
        ''' DBNull.
        ''' </summary>
        Public Property Fhyo4Kingaku1AKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1AKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 1B at ordinal 4; assigning DBNull.Value here clears the amount.
        ''' </summary>
        Public Property NFhyo4Kingaku1B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 1B is converted with NullReplace.NDec on read and written as a plain Decimal.
        ''' </summary>
        Public Property Fhyo4Kingaku1B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw flag for 1B, ordinal 5.
        ''' </summary>
        Public Property NFhyo4Kingaku1BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 1B; NullReplace.NBool converts it on read.
        ''' </summary>
        Public Property Fhyo4Kingaku1BKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1BKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 1C at ordinal 6.
        ''' </summary>
        Public Property NFhyo4Kingaku1C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 1C is converted with NullReplace.NDec on read and written as Decimal.
        ''' </summary>
        Public Property Fhyo4Kingaku1C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw flag for 1C, ordinal 7.
        ''' </summary>
        Public Property NFhyo4Kingaku1CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 1C; assignments always store a Boolean.
        ''' </summary>
        Public Property Fhyo4Kingaku1CKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1CKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 1D at ordinal 8.
        ''' </summary>
        Public Property NFhyo4Kingaku1D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 1D is converted with NullReplace.NDec. It is the only D amount with its own flag, stored
        ''' beside it at ordinal 9.
        ''' </summary>
        Public Property Fhyo4Kingaku1D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 1D at ordinal 9. Only Boolean values can be written through this
        ''' property.
        ''' </summary>
        Public Property Fhyo4Kingaku1DKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1DKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 2A at ordinal 10.
        ''' </summary>
        Public Property NFhyo4Kingaku2A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 2A is converted with NullReplace.NDec on read.
        ''' </summary>
        Public Property Fhyo4Kingaku2A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 2A at ordinal 11, converted through NullReplace.NBool.
        ''' </summary>
        Public Property Fhyo4Kingaku2AKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2AKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 2B at ordinal 12.
        ''' </summary>
        Public Property NFhyo4Kingaku2B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 2B is converted with NullReplace.NDec; the setter writes the Decimal unchanged.
        ''' </summary>
        Public Property Fhyo4Kingaku2B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 2B at ordinal 13.
        ''' </summary>
        Public Property Fhyo4Kingaku2BKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2BKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 2C at ordinal 14.
        ''' </summary>
        Public Property NFhyo4Kingaku2C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 2C is converted with NullReplace.NDec on read.
        ''' </summary>
        Public Property Fhyo4Kingaku2C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 2C at ordinal 15.
        ''' </summary>
        Public Property Fhyo4Kingaku2CKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2CKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 2D at ordinal 16; number 2 has no flag for D.
        ''' </summary>
        Public Property NFhyo4Kingaku2D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 2D is converted with NullReplace.NDec on read.
        ''' </summary>
        Public Property Fhyo4Kingaku2D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 3A at ordinal 17; number 3 amounts have no flags.
        ''' </summary>
        Public Property NFhyo4Kingaku3A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 3A through NullReplace.NDec. Storing 0D writes the number zero, which is not the same as
        ''' DBNull in the raw property.
        ''' </summary>
        Public Property Fhyo4Kingaku3A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 3B at ordinal 18.
        ''' </summary>
        Public Property NFhyo4Kingaku3B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 3B through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku3B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 3C at ordinal 19.
        ''' </summary>
        Public Property NFhyo4Kingaku3C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 3C through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku3C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 3D at ordinal 20.
        ''' </summary>
        Public Property NFhyo4Kingaku3D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 3D through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku3D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 4A at ordinal 21, the first column of number 4.
        ''' </summary>
        Public Property NFhyo4Kingaku4A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 4A through NullReplace.NDec; the setter stores the Decimal as given.
        ''' </summary>
        Public Property Fhyo4Kingaku4A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw flag for 4A, ordinal 22.
        ''' </summary>
        Public Property NFhyo4Kingaku4AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 4A, converted through NullReplace.NBool.
        ''' </summary>
        Public Property Fhyo4Kingaku4AKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4AKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 4B at ordinal 23.
        ''' </summary>
        Public Property NFhyo4Kingaku4B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 4B through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku4B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw flag for 4B, ordinal 24.
        ''' </summary>
        Public Property NFhyo4Kingaku4BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 4B.
        ''' </summary>
        Public Property Fhyo4Kingaku4BKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4BKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 4C at ordinal 25.
        ''' </summary>
        Public Property NFhyo4Kingaku4C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 4C through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku4C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw flag for 4C, ordinal 26.
        ''' </summary>
        Public Property NFhyo4Kingaku4CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 4C.
        ''' </summary>
        Public Property Fhyo4Kingaku4CKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4CKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 4D at ordinal 27; number 4 has no flag for D.
        ''' </summary>
        Public Property NFhyo4Kingaku4D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 4D through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku4D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 5A at ordinal 28, the first column of number 5.
        ''' </summary>
        Public Property NFhyo4Kingaku5A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 5A through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku5A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw flag for 5A, ordinal 29.
        ''' </summary>
        Public Property NFhyo4Kingaku5AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 5A, converted through NullReplace.NBool.
        ''' </summary>
        Public Property Fhyo4Kingaku5AKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5AKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 5B at ordinal 30.
        ''' </summary>
        Public Property NFhyo4Kingaku5B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 5B through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku5B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw flag for 5B, ordinal 31.
        ''' </summary>
        Public Property NFhyo4Kingaku5BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 5B.
        ''' </summary>
        Public Property Fhyo4Kingaku5BKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5BKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 5C at ordinal 32.
        ''' </summary>
        Public Property NFhyo4Kingaku5C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 5C through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku5C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw flag for 5C, ordinal 33.
        ''' </summary>
        Public Property NFhyo4Kingaku5CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 5C.
        ''' </summary>
        Public Property Fhyo4Kingaku5CKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5CKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 5D at ordinal 34.
        ''' </summary>
        Public Property NFhyo4Kingaku5D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 5D through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku5D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 6A at ordinal 35. Numbers 6 to 9 have no flags.
        ''' </summary>
        Public Property NFhyo4Kingaku6A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 6A through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku6A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 6B at ordinal 36.
        ''' </summary>
        Public Property NFhyo4Kingaku6B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 6B through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku6B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 6C at ordinal 37.
        ''' </summary>
        Public Property NFhyo4Kingaku6C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 6C through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku6C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 6D at ordinal 38.
        ''' </summary>
        Public Property NFhyo4Kingaku6D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 6D through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku6D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 7A at ordinal 39.
        ''' </summary>
        Public Property NFhyo4Kingaku7A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 7A through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku7A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 7B at ordinal 40.
        ''' </summary>
        Public Property NFhyo4Kingaku7B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 7B through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku7B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 7C at ordinal 41.
        ''' </summary>
        Public Property NFhyo4Kingaku7C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 7C through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku7C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 7D at ordinal 42.
        ''' </summary>
        Public Property NFhyo4Kingaku7D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 7D through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku7D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 8A at ordinal 43.
        ''' </summary>
        Public Property NFhyo4Kingaku8A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 8A through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku8A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 8B at ordinal 44.
        ''' </summary>
        Public Property NFhyo4Kingaku8B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 8B through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku8B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 8C at ordinal 45.
        ''' </summary>
        Public Property NFhyo4Kingaku8C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 8C through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku8C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 8D at ordinal 46.
        ''' </summary>
        Public Property NFhyo4Kingaku8D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 8D through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku8D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 9A at ordinal 47.
        ''' </summary>
        Public Property NFhyo4Kingaku9A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 9A through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku9A() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9AColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 9B at ordinal 48.
        ''' </summary>
        Public Property NFhyo4Kingaku9B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 9B through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku9B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 9C at ordinal 49.
        ''' </summary>
        Public Property NFhyo4Kingaku9C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 9C through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku9C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 9D at ordinal 50, the last amount of the plain run.
        ''' </summary>
        Public Property NFhyo4Kingaku9D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 9D through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku9D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 10D at ordinal 51 is read through NullReplace.NDec. Because this setter takes a Decimal,
        ''' SetFhyo4Kingaku10DNull is the member that puts DBNull back.
        ''' </summary>
        Public Property Fhyo4Kingaku10D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku10DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 11B at ordinal 52; number 11 has no A column.
        ''' </summary>
        Public Property NFhyo4Kingaku11B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 11B through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku11B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw flag for 11B, ordinal 53.
        ''' </summary>
        Public Property NFhyo4Kingaku11BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 11B, converted through NullReplace.NBool.
        ''' </summary>
        Public Property Fhyo4Kingaku11BKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11BKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 11C at ordinal 54.
        ''' </summary>
        Public Property NFhyo4Kingaku11C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 11C through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku11C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw flag for 11C, ordinal 55.
        ''' </summary>
        Public Property NFhyo4Kingaku11CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 11C.
        ''' </summary>
        Public Property Fhyo4Kingaku11CKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11CKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 11D at ordinal 56; D has no flag here.
        ''' </summary>
        Public Property NFhyo4Kingaku11D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 11D through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku11D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku11DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 12B at ordinal 57.
        ''' </summary>
        Public Property NFhyo4Kingaku12B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 12B through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku12B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw flag for 12B, ordinal 58.
        ''' </summary>
        Public Property NFhyo4Kingaku12BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 12B.
        ''' </summary>
        Public Property Fhyo4Kingaku12BKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12BKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 12C at ordinal 59.
        ''' </summary>
        Public Property NFhyo4Kingaku12C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 12C through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku12C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw flag for 12C, ordinal 60.
        ''' </summary>
        Public Property NFhyo4Kingaku12CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed flag for 12C.
        ''' </summary>
        Public Property Fhyo4Kingaku12CKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12CKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 12D at ordinal 61.
        ''' </summary>
        Public Property NFhyo4Kingaku12D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 12D through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku12D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku12DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 13D at ordinal 62, the only column of number 13.
        ''' </summary>
        Public Property NFhyo4Kingaku13D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku13DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku13DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 13D through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku13D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku13DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku13DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 14B at ordinal 63; numbers 14 and 15 start at B and carry no flags.
        ''' </summary>
        Public Property NFhyo4Kingaku14B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 14B through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku14B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku14BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 14C at ordinal 64.
        ''' </summary>
        Public Property NFhyo4Kingaku14C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 14C through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku14C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku14CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 14D at ordinal 65.
        ''' </summary>
        Public Property NFhyo4Kingaku14D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku14DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku14DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 14D through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku14D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku14DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku14DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 15B at ordinal 66.
        ''' </summary>
        Public Property NFhyo4Kingaku15B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku15BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 15B through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku15B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku15BColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 15C at ordinal 67.
        ''' </summary>
        Public Property NFhyo4Kingaku15C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku15CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 15C through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku15C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku15CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 15D at ordinal 68.
        ''' </summary>
        Public Property NFhyo4Kingaku15D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku15DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku15DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 15D through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo4Kingaku15D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku15DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku15DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 16D at ordinal 69 is the last amount, read through NullReplace.NDec. Clearing it takes
        ''' SetFhyo4Kingaku16DNull, since this setter only accepts a Decimal.
        ''' </summary>
        Public Property Fhyo4Kingaku16D() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku16DColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LastUpdateUserID at ordinal 71, read through NullReplace.NStr and written as the given
        ''' String.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perFhyo4Kani.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo4Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writes DBNull through the DataColumn object instead of a name lookup. Afterwards the raw
        ''' cell for 10D reads DBNull.Value, while Fhyo4Kingaku10D shows whatever NullReplace.NDec
        ''' returns for it.
        ''' </summary>
        Public Sub SetFhyo4Kingaku10DNull()
            Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku10DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same clearing for 16D. It writes DBNull directly, which the Decimal setter of
        ''' Fhyo4Kingaku16D cannot do.
        ''' </summary>
        Public Sub SetFhyo4Kingaku16DNull()
            Me(Me.tableT_Shz8perFhyo4Kani.Fhyo4Kingaku16DColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
