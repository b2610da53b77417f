Option Strict Off
Option Explicit On

'''<summary>
'''ShzVR060KazeiShiireData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class ShzVR060KazeiShiireData
    ''' <summary>
    ''' This value equals the DataSetName assigned in InitClass, so code that identifies this data
    ''' set by the constant and code that reads DataSetName see the same text. Change both together,
    ''' or lookups keyed on one of them will stop matching the other.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzVR060KazeiShiireData"
    
    ''' <summary>
    ''' This field caches the single table this data set holds. InitClass fills it, and InitVars
    ''' re-reads it by name. It becomes Nothing when no table with that name remains in Tables, for
    ''' example after a removal.
    ''' </summary>
    Private tableT_ShzVR060KazeiShiire As T_ShzVR060KazeiShiireDataTable
    
    ''' <summary>
    ''' The constructor builds the schema between BeginInit and EndInit, then attaches SchemaChanged
    ''' to both the Tables and the Relations collections. Code that reads the typed table property
    ''' can rely on it only after this sequence has finished.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both collections. It is attached only after InitClass has added the
        ' table, and it reacts only to removals, so the Add made during construction never reaches
        ' it.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' Attaching the handlers before EndInit means they are in place for every schema change
        ' made once the set has left its initializing state.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The property returns the cached field instead of searching Tables by name on every call.
    ''' After the table is removed from Tables, SchemaChanged re-runs InitVars, the lookup finds
    ''' nothing, and this property then returns Nothing.
    ''' </summary>
    Public ReadOnly Property T_ShzVR060KazeiShiire() As T_ShzVR060KazeiShiireDataTable
        Get
            Return Me.tableT_ShzVR060KazeiShiire
        End Get
    End Property
    
    ''' <summary>
    ''' This is the hook the base DataSet offers a derived set for rebuilding its schema. It runs
    ''' the same BeginInit, InitClass and EndInit sequence as the constructor. Unlike the
    ''' constructor, it does not attach the SchemaChanged handlers.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema, but not the rows, into a new instance. The CType assumes
    ''' that new instance is this typed class.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzVR060KazeiShiireData = CType(MyBase.Clone,ShzVR060KazeiShiireData)
        ' The clone's private table field must point at the table in the clone's own Tables
        ' collection. InitVars re-reads it by name, so the clone's T_ShzVR060KazeiShiire property
        ' returns the clone's table and not the source's.
        cln.InitVars
        ' The mode is copied explicitly so the clone serializes its schema the same way as the
        ' source set.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Clone and SchemaChanged both use this shortcut. It passes True, so the table's own InitVars
    ''' also runs after the field is refreshed.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' This method re-binds the typed field to whatever Tables holds under the name used in
    ''' InitClass. If no table has that name, the field becomes Nothing. If a table with that name
    ''' is a plain DataTable rather than the typed class, the CType throws InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_ShzVR060KazeiShiire = CType(MyBase.Tables("T_ShzVR060KazeiShiire"),T_ShzVR060KazeiShiireDataTable)
        ' With initTable False, only the data set's field is refreshed and the table's InitVars is
        ' skipped.
        If (initTable = true) Then
            ' This check covers a removed table. For example, after
            ' Tables.Remove("T_ShzVR060KazeiShiire") the lookup returns Nothing, the field is
            ' Nothing, and the table's InitVars is not called.
            If (Not (Me.tableT_ShzVR060KazeiShiire) Is Nothing) Then
                Me.tableT_ShzVR060KazeiShiire.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Data set options are set first, then the table is created and added, and CaseSensitive is
    ''' set last. The constructor and InitializeDerivedDataSet both depend on this running inside
    ''' BeginInit and EndInit.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzVR060KazeiShiireData"
        Me.Prefix = ""
        ' With constraints enforced, a change that breaks a unique or foreign key constraint
        ' throws ConstraintException at once. It is not deferred until constraints are switched
        ' back on.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized output carry the full schema together with the data.
        ' Clone copies this mode to its copies.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's parameterless constructor gives it the name "T_ShzVR060KazeiShiire". That is
        ' the name InitVars later looks up, so the two must stay the same.
        Me.tableT_ShzVR060KazeiShiire = New T_ShzVR060KazeiShiireDataTable()
        MyBase.Tables.Add(Me.tableT_ShzVR060KazeiShiire)
        ' A table that has not set its own CaseSensitive follows its data set's value, so the
        ' table added above also becomes case sensitive. For example, "abc" and "ABC" then count
        ' as different values when sorting, filtering and checking unique constraints.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' This handler is shared by the CollectionChanged events of Tables and Relations. The sender
    ''' is not inspected, so both collections lead to the same refresh.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter here, because after a removal the cached field may point at a table
        ' that is no longer in the set. Additions and refreshes are ignored. Removing a relation
        ' also triggers InitVars, even though only the table field is re-read.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_ShzVR060KazeiShiireDataTable
        ''' <summary>
        ''' Each of these fields holds one DataColumn of the table and is exposed through a matching
        ''' read-only ...Column property. There are 80 column fields in all. They begin with
        ''' JimushoID and NaibuID, followed by the KazeiShiire columns.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Groups 1 to 3 each have a base KazeiShiireKingaku column plus D, E, F and G columns.
        ''' Each of D to G also has a Kbn companion, giving nine columns per group and 27 in total.
        ''' </summary>
        Private columnKazeiShiireKingaku1 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku1D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku1DKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku1E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku1EKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku1F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku1FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku1G As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku1GKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2DKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2EKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2G As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2GKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3DKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3EKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3G As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3GKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KazeiShiireShotokuName sits between group 3 and group 4 and is the only column of its
        ''' kind in the list.
        ''' </summary>
        Private columnKazeiShiireShotokuName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Groups 4 to 10 each have a base column plus D, E, F and G columns but no Kbn companions.
        ''' That is five columns per group and 35 across the seven groups.
        ''' </summary>
        Private columnKazeiShiireKingaku4 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku4D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku4E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku4F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku4G As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku5 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku5D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku5E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku5F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku5G As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku6 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku6D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku6E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku6F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku6G As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku7 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku7D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku7E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku7F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku7G As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku8 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku8D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku8E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku8F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku8G As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku9 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku9D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku9E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku9F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku9G As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku10 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku10D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku10E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku10F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku10G As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Groups 11 to 14 each hold three columns, Karibarai, Zeikomi and Kingaku, giving 12
        ''' columns in total.
        ''' </summary>
        Private columnKazeiShiireKaribarai11 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireZeikomi11 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku11 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKaribarai12 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireZeikomi12 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku12 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKaribarai13 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireZeikomi13 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku13 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKaribarai14 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireZeikomi14 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku14 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RowVersion, LastUpdateUserID and LastUpdateTime close the column list.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name set here must equal the one the data set's InitVars looks up. The name is
        ''' assigned before BeginInit, so it is already in place while InitClass runs.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzVR060KazeiShiire"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' This constructor copies table-level settings from an existing DataTable, but not its
        ''' columns or rows. The source must belong to a DataSet because table.DataSet is read; a
        ''' detached table causes a NullReferenceException on the first comparison.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source differs from its
            ' own data set. A source that merely inherited these values therefore leaves this
            ' table inheriting as well, instead of fixing a value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by the names ToString gives. For example, "ja-JP" against
            ' "en-US" differs and triggers the copy, while two equal names skip it.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the data set's
            ' values are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The ...Column properties return the stored DataColumn as it is. They let callers index
        ''' rows by column object, for example row(table.NaibuIDColumn), instead of by a name string
        ''' that could be mistyped.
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
        
        Public ReadOnly Property KazeiShiireKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku1
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku1D
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku1DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku1DKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku1E
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku1EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku1EKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku1F
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku1FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku1FKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku1GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku1G
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku1GKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku1GKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku2
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku2D
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku2DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku2DKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku2EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku2E
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku2EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku2EKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku2FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku2F
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku2FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku2FKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku2GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku2G
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku2GKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku2GKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3D
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku3DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3DKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku3EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3E
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku3EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3EKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku3FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3F
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku3FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3FKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku3GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3G
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku3GKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3GKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireShotokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireShotokuName
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku4
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku4D
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku4EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku4E
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku4FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku4F
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku4GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku4G
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku5
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku5DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku5D
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku5EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku5E
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku5FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku5F
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku5GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku5G
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku6
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku6DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku6D
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku6EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku6E
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku6FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku6F
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku6GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku6G
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku7
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku7DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku7D
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku7EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku7E
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku7FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku7F
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku7GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku7G
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku8
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku8D
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku8EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku8E
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku8FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku8F
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku8GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku8G
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku9
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku9D
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku9EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku9E
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku9FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku9F
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku9GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku9G
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku10
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku10D
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku10EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku10E
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku10FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku10F
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku10GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku10G
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKaribarai11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKaribarai11
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireZeikomi11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireZeikomi11
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku11
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKaribarai12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKaribarai12
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireZeikomi12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireZeikomi12
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku12
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKaribarai13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKaribarai13
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireZeikomi13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireZeikomi13
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku13
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKaribarai14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKaribarai14
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireZeikomi14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireZeikomi14
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireKingaku14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku14
            End Get
        End Property
        
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        ''' <summary>
        ''' This gives the same value as Rows.Count; an empty table gives 0.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The indexer casts the row at the given position to the typed row. An index outside 0 to
        ''' Count - 1 throws IndexOutOfRangeException, and a row that is not a
        ''' T_ShzVR060KazeiShiireRow would throw InvalidCastException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzVR060KazeiShiireRow
            Get
                Return CType(Me.Rows(index),T_ShzVR060KazeiShiireRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events share one handler type. Its argument,
        ''' T_ShzVR060KazeiShiireRowChangeEvent, carries the affected row and its DataRowAction.
        ''' </summary>
        Public Event T_ShzVR060KazeiShiireRowChanging As T_ShzVR060KazeiShiireRowChangeEventHandler
        
        Public Event T_ShzVR060KazeiShiireRowChanged As T_ShzVR060KazeiShiireRowChangeEventHandler
        
        Public Event T_ShzVR060KazeiShiireRowDeleting As T_ShzVR060KazeiShiireRowChangeEventHandler
        
        Public Event T_ShzVR060KazeiShiireRowDeleted As T_ShzVR060KazeiShiireRowChangeEventHandler
        
        ''' <summary>
        ''' This method adds through Rows.Add, so the usual DataRowCollection rules apply. A row
        ''' that already belongs to a table raises ArgumentException, and because EnforceConstraints
        ''' is on, a duplicate key raises ConstraintException.
        ''' </summary>
        Public Overloads Sub AddT_ShzVR060KazeiShiireRow(ByVal row As T_ShzVR060KazeiShiireRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The base DataTable.Clone builds the copy through CreateInstance. The cast below holds
        ''' only as long as CreateInstance returns this typed class.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzVR060KazeiShiireDataTable = CType(MyBase.Clone,T_ShzVR060KazeiShiireDataTable)
            ' InitVars is run on the clone against its own copied columns before the clone is
            ' returned.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning the typed class is what keeps the cast in Clone valid. The parameterless
        ''' constructor also runs the same BeginInit, InitClass and EndInit sequence as any new
        ''' table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzVR060KazeiShiireDataTable()
        End Function
    End Class
    
    Partial Public Class T_ShzVR060KazeiShiireRow
        ''' <summary>
        ''' Each Set...Null method stores Convert.DBNull, which is DBNull.Value, in one column of
        ''' this row. The write goes through the row indexer, so column change handling runs as it
        ''' would for any other value. For example, after SetKazeiShiireKingaku10Null,
        ''' IsKazeiShiireKingaku10Null returns True until a value is stored again.
        ''' </summary>
        Public Sub SetKazeiShiireKingaku3Null()
            ' The column is looked up through the typed table's property, so the row writes to the
            ' same DataColumn object the table exposes.
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetKazeiShiireKingaku4Null()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetKazeiShiireKingaku5Null()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetKazeiShiireKingaku6Null()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetKazeiShiireKingaku9Null()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull checks the row's value in that column and returns True only for DBNull. A column
        ''' just cleared with the matching Set...Null method already reports True.
        ''' </summary>
        Public Function IsKazeiShiireKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10Column)
        End Function
        
        Public Sub SetKazeiShiireKingaku10Null()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku10Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading the column as a number, because a DBNull value cannot be
        ''' converted to an amount.
        ''' </summary>
        Public Function IsKazeiShiireKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku11Column)
        End Function
        
        Public Sub SetKazeiShiireKingaku11Null()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku11Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetKazeiShiireKingaku12Null()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku12Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This works like the other Is...Null checks and reads the KazeiShiireKingaku13 column of
        ''' this row.
        ''' </summary>
        Public Function IsKazeiShiireKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku13Column)
        End Function
        
        Public Sub SetKazeiShiireKingaku13Null()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku13Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Karibarai14 and Zeikomi14 are cleared the same way as the amount columns, by storing
        ''' DBNull in their columns.
        ''' </summary>
        Public Sub SetKazeiShiireKaribarai14Null()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKaribarai14Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetKazeiShiireZeikomi14Null()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireZeikomi14Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' After SetKazeiShiireKingaku14Null this returns True. Storing any non-null value makes it
        ''' return False again.
        ''' </summary>
        Public Function IsKazeiShiireKingaku14Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku14Column)
        End Function
        
        Public Sub SetKazeiShiireKingaku14Null()
            Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku14Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the event argument type for the four row events. Both of its values are fixed by the
    ''' constructor and exposed read-only.
    ''' </summary>
    Public Class T_ShzVR060KazeiShiireRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzVR060KazeiShiireRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The row is stored exactly as given, with no check for Nothing and no copy.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzVR060KazeiShiireRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As T_ShzVR060KazeiShiireRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action tells which change raised the event, for example DataRowAction.Add for a newly
        ''' added row or DataRowAction.Delete for a deletion.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
