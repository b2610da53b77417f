Option Strict Off
Option Explicit On

'''<summary>
'''Shz10PerKazeiShiireData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz10PerKazeiShiireData
    ''' <summary>
    ''' Public identifier for this dataset type; it holds the same text that InitClass assigns to
    ''' DataSetName, so code matching on either string sees the same value.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz10PerKazeiShiireData"
    
    ''' <summary>
    ''' Cached typed reference to the single table. InitClass sets it and InitVars refreshes it by
    ''' looking up the table name. Every read through the T_Shz10PerKazeiShiire property returns
    ''' this field, so it must be refreshed whenever the Tables collection changes underneath it.
    ''' </summary>
    Private tableT_Shz10PerKazeiShiire As T_Shz10PerKazeiShiireDataTable
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit so the base DataSet treats setup as one
    ''' initialization. The schema-change handlers are attached only after InitClass, so adding the
    ''' table inside InitClass does not fire SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance is shared by both collections, so any table or relation removal
        ' runs the same refresh of the cached table field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Relations are watched as well as tables. SchemaChanged reacts only to Remove actions, so
        ' adding a relation never triggers a refresh.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit closes the initialization started above. If the order of BeginInit, InitClass
        ' and EndInit were changed, the schema would be built outside an initialization block.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking up Tables("T_Shz10PerKazeiShiire") on each
    ''' call. It returns Nothing after the table has been removed and InitVars has run.
    ''' </summary>
    Public ReadOnly Property T_Shz10PerKazeiShiire() As T_Shz10PerKazeiShiireDataTable
        Get
            Return Me.tableT_Shz10PerKazeiShiire
        End Get
    End Property
    
    ''' <summary>
    ''' Override of the base DataSet hook that builds the same schema as the public constructor.
    ''' Unlike that constructor, it does not attach the SchemaChanged handlers, so a later table
    ''' removal on an instance set up this way does not reset the cached field automatically.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies only the schema, not the rows, into a new instance of this type. The
    ''' base may rebuild that instance's Tables collection, so cln.InitVars re-reads the table and
    ''' its columns by name before the clone is handed out.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Shz10PerKazeiShiireData = CType(MyBase.Clone,Shz10PerKazeiShiireData)
        cln.InitVars
        ' Copies the serialization mode explicitly so the clone serializes its schema the same way
        ' as the source. For example, if a caller changed the source to ExcludeSchema, the clone
        ' keeps ExcludeSchema instead of the IncludeSchema that InitClass sets.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Convenience overload that refreshes both the cached table and that table's own column cache.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-binds the cached table field by name. When initTable is True, it also asks the table to
    ''' re-bind its column fields. If no table of that name exists, the collection lookup yields
    ''' Nothing and the field becomes Nothing. If a table of that name exists but is not of the
    ''' typed class, the CType conversion throws InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_Shz10PerKazeiShiire = CType(MyBase.Tables("T_Shz10PerKazeiShiire"),T_Shz10PerKazeiShiireDataTable)
        If (initTable = true) Then
            ' Guards the nested refresh: after a removal the field is Nothing, and calling
            ' InitVars on it would throw NullReferenceException.
            If (Not (Me.tableT_Shz10PerKazeiShiire) Is Nothing) Then
                Me.tableT_Shz10PerKazeiShiire.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset-level options, then creates the one typed table and adds it to Tables. The
    ''' table name that the table's constructor assigns must equal the string InitVars looks up, or
    ''' a later InitVars leaves the field Nothing.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "Shz10PerKazeiShiireData"
        Me.Prefix = ""
        ' With EnforceConstraints on, constraint violations are reported when rows change rather
        ' than being deferred.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized payloads carry the full schema, so the receiving side
        ' rebuilds it from the stream.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The field is set before the table is added, so it is valid even though SchemaChanged is
        ' not yet attached at this point in the constructor.
        Me.tableT_Shz10PerKazeiShiire = New T_Shz10PerKazeiShiireDataTable()
        MyBase.Tables.Add(Me.tableT_Shz10PerKazeiShiire)
        ' Case-sensitive comparison is set on the dataset after the table is added. A table that
        ' does not set CaseSensitive itself follows the dataset's value, so string comparisons in
        ' this table become case-sensitive.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Event handler for both the Tables and the Relations collections. Only a Remove action clears
    ''' or refreshes the cached table field; Add and Refresh actions are ignored. For example, after
    ''' Tables.Remove("T_Shz10PerKazeiShiire"), InitVars runs and the property returns Nothing
    ''' instead of the detached table.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Signature shared by the four row events of the table. Handlers receive the typed row and the
    ''' DataRowAction through T_Shz10PerKazeiShiireRowChangeEvent.
    ''' </summary>
    Public Delegate Sub T_Shz10PerKazeiShiireRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz10PerKazeiShiireRowChangeEvent)
    
    Partial Public Class T_Shz10PerKazeiShiireDataTable
        ''' <summary>
        ''' Column fields cache the DataColumn objects so that row accessors avoid a by-name lookup
        ''' on each access. All of them are assigned only in InitVars, by exact column name; a name
        ''' that does not exist in Columns leaves its field Nothing. The Kbn-suffixed fields sit
        ''' next to the amount columns of the same number and letter.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku1 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku1D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku1DKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku1E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku1EKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku1F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku1FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2DKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2EKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku2FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3DKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3EKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku3FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireShotokuName As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku4 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku4D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku4E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku4F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku4FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku5 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku5D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku5E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku5F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku5FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku6 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku6D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku6E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku6F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku7 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku7D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku7E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku7F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku7FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku8 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku8D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku8E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku8F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku8FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku9 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku9D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku9E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku9F As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku10 As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku10D As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku10E As Global.System.Data.DataColumn
        
        Private columnKazeiShiireKingaku10F As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' From number 11 onward, each number has Karibarai, Zeikomi and Kingaku columns instead of
        ''' the D/E/F letter variants used for numbers 1 to 10.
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
        
        ''' <summary>
        ''' The last three fields cache the RowVersion and LastUpdate columns. They are bound in
        ''' InitVars the same way as the data columns.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is assigned before the schema is built. The dataset's InitVars finds this
        ''' table only through that exact name, so both strings must change together.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz10PerKazeiShiire"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty typed table that copies settings from an existing table. CaseSensitive,
        ''' Locale and Namespace are copied only where they differ from the source's dataset, so
        ''' settings that match keep following whichever dataset this table joins. table.DataSet is
        ''' read without a check, so a source table that belongs to no dataset throws
        ''' NullReferenceException. This constructor creates no columns, so the column fields stay
        ''' Nothing until InitVars finds columns of those names.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString names, so two CultureInfo objects for
            ' the same culture count as equal, and the Locale is not copied in that case.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' MinimumCapacity is copied unconditionally, like Prefix, so the new table pre-sizes
            ' its row storage the same way as the source.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each XxxColumn property returns its cached field. A property can return Nothing if
        ''' InitVars ran on a table that lacks that column name.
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
        
        Public ReadOnly Property KazeiShiireKingaku4FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku4FKbn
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
        
        Public ReadOnly Property KazeiShiireKingaku5FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku5FKbn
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
        
        Public ReadOnly Property KazeiShiireKingaku7FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku7FKbn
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
        
        Public ReadOnly Property KazeiShiireKingaku8FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku8FKbn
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
        ''' Same value as Rows.Count. For example, it is 3 after three rows are added, and deleted
        ''' rows still count until AcceptChanges removes them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts the result to the typed row. With 3 rows, index 0
        ''' returns the first row and index 3 throws IndexOutOfRangeException. A row in the
        ''' collection that is not a T_Shz10PerKazeiShiireRow makes the cast throw
        ''' InvalidCastException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz10PerKazeiShiireRow
            Get
                Return CType(Me.Rows(index),T_Shz10PerKazeiShiireRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events share the typed delegate, so a handler gets the row already cast
        ''' together with the DataRowAction.
        ''' </summary>
        Public Event T_Shz10PerKazeiShiireRowChanging As T_Shz10PerKazeiShiireRowChangeEventHandler
        
        Public Event T_Shz10PerKazeiShiireRowChanged As T_Shz10PerKazeiShiireRowChangeEventHandler
        
        Public Event T_Shz10PerKazeiShiireRowDeleting As T_Shz10PerKazeiShiireRowChangeEventHandler
        
        Public Event T_Shz10PerKazeiShiireRowDeleted As T_Shz10PerKazeiShiireRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an existing typed row through Rows.Add. The row must have been created by this
        ''' table and not yet added; otherwise Rows.Add throws ArgumentException. Constraint and
        ''' null checks apply during the add.
        ''' </summary>
        Public Overloads Sub AddT_Shz10PerKazeiShiireRow(ByVal row As T_Shz10PerKazeiShiireRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The base Clone creates the new table through CreateInstance and copies the schema only.
        ''' InitVars then binds the clone's own column fields, so they point to the clone's columns
        ''' rather than the source table's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz10PerKazeiShiireDataTable = CType(MyBase.Clone,T_Shz10PerKazeiShiireDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base DataTable when it needs a fresh instance, as in Clone. Returning the
        ''' typed class keeps clones and copies typed. Returning a plain DataTable would make the
        ''' CType conversion in Clone fail.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz10PerKazeiShiireDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds every column field by exact name from the current Columns collection. It must
        ''' run after any change to the column set. The dataset runs it through its own InitVars,
        ''' and Clone runs it on the clone. The DataColumnCollection indexer yields Nothing for an
        ''' unknown name, so a renamed column leaves its field Nothing and later accessors that use
        ''' it fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKazeiShiireKingaku1 = MyBase.Columns("KazeiShiireKingaku1")
            Me.columnKazeiShiireKingaku1D = MyBase.Columns("KazeiShiireKingaku1D")
            Me.columnKazeiShiireKingaku1DKbn = MyBase.Columns("KazeiShiireKingaku1DKbn")
            Me.columnKazeiShiireKingaku1E = MyBase.Columns("KazeiShiireKingaku1E")
            Me.columnKazeiShiireKingaku1EKbn = MyBase.Columns("KazeiShiireKingaku1EKbn")
            Me.columnKazeiShiireKingaku1F = MyBase.Columns("KazeiShiireKingaku1F")
            Me.columnKazeiShiireKingaku1FKbn = MyBase.Columns("KazeiShiireKingaku1FKbn")
            Me.columnKazeiShiireKingaku2 = MyBase.Columns("KazeiShiireKingaku2")
            Me.columnKazeiShiireKingaku2D = MyBase.Columns("KazeiShiireKingaku2D")
            Me.columnKazeiShiireKingaku2DKbn = MyBase.Columns("KazeiShiireKingaku2DKbn")
            Me.columnKazeiShiireKingaku2E = MyBase.Columns("KazeiShiireKingaku2E")
            Me.columnKazeiShiireKingaku2EKbn = MyBase.Columns("KazeiShiireKingaku2EKbn")
            Me.columnKazeiShiireKingaku2F = MyBase.Columns("KazeiShiireKingaku2F")
            Me.columnKazeiShiireKingaku2FKbn = MyBase.Columns("KazeiShiireKingaku2FKbn")
            Me.columnKazeiShiireKingaku3 = MyBase.Columns("KazeiShiireKingaku3")
            Me.columnKazeiShiireKingaku3D = MyBase.Columns("KazeiShiireKingaku3D")
            Me.columnKazeiShiireKingaku3DKbn = MyBase.Columns("KazeiShiireKingaku3DKbn")
            Me.columnKazeiShiireKingaku3E = MyBase.Columns("KazeiShiireKingaku3E")
            Me.columnKazeiShiireKingaku3EKbn = MyBase.Columns("KazeiShiireKingaku3EKbn")
            Me.columnKazeiShiireKingaku3F = MyBase.Columns("KazeiShiireKingaku3F")
            Me.columnKazeiShiireKingaku3FKbn = MyBase.Columns("KazeiShiireKingaku3FKbn")
            Me.columnKazeiShiireShotokuName = MyBase.Columns("KazeiShiireShotokuName")
            Me.columnKazeiShiireKingaku4 = MyBase.Columns("KazeiShiireKingaku4")
            Me.columnKazeiShiireKingaku4D = MyBase.Columns("KazeiShiireKingaku4D")
            Me.columnKazeiShiireKingaku4E = MyBase.Columns("KazeiShiireKingaku4E")
            Me.columnKazeiShiireKingaku4F = MyBase.Columns("KazeiShiireKingaku4F")
            Me.columnKazeiShiireKingaku4FKbn = MyBase.Columns("KazeiShiireKingaku4FKbn")
            Me.columnKazeiShiireKingaku5 = MyBase.Columns("KazeiShiireKingaku5")
            Me.columnKazeiShiireKingaku5D = MyBase.Columns("KazeiShiireKingaku5D")
            Me.columnKazeiShiireKingaku5E = MyBase.Columns("KazeiShiireKingaku5E")
            Me.columnKazeiShiireKingaku5F = MyBase.Columns("KazeiShiireKingaku5F")
            Me.columnKazeiShiireKingaku5FKbn = MyBase.Columns("KazeiShiireKingaku5FKbn")
            Me.columnKazeiShiireKingaku6 = MyBase.Columns("KazeiShiireKingaku6")
            Me.columnKazeiShiireKingaku6D = MyBase.Columns("KazeiShiireKingaku6D")
            Me.columnKazeiShiireKingaku6E = MyBase.Columns("KazeiShiireKingaku6E")
            Me.columnKazeiShiireKingaku6F = MyBase.Columns("KazeiShiireKingaku6F")
            Me.columnKazeiShiireKingaku7 = MyBase.Columns("KazeiShiireKingaku7")
            Me.columnKazeiShiireKingaku7D = MyBase.Columns("KazeiShiireKingaku7D")
            Me.columnKazeiShiireKingaku7E = MyBase.Columns("KazeiShiireKingaku7E")
            Me.columnKazeiShiireKingaku7F = MyBase.Columns("KazeiShiireKingaku7F")
            Me.columnKazeiShiireKingaku7FKbn = MyBase.Columns("KazeiShiireKingaku7FKbn")
            Me.columnKazeiShiireKingaku8 = MyBase.Columns("KazeiShiireKingaku8")
            Me.columnKazeiShiireKingaku8D = MyBase.Columns("KazeiShiireKingaku8D")
            Me.columnKazeiShiireKingaku8E = MyBase.Columns("KazeiShiireKingaku8E")
            Me.columnKazeiShiireKingaku8F = MyBase.Columns("KazeiShiireKingaku8F")
            Me.columnKazeiShiireKingaku8FKbn = MyBase.Columns("KazeiShiireKingaku8FKbn")
            Me.columnKazeiShiireKingaku9 = MyBase.Columns("KazeiShiireKingaku9")
            Me.columnKazeiShiireKingaku9D = MyBase.Columns("KazeiShiireKingaku9D")
            Me.columnKazeiShiireKingaku9E = MyBase.Columns("KazeiShiireKingaku9E")
            Me.columnKazeiShiireKingaku9F = MyBase.Columns("KazeiShiireKingaku9F")
            Me.columnKazeiShiireKingaku10 = MyBase.Columns("KazeiShiireKingaku10")
            Me.columnKazeiShiireKingaku10D = MyBase.Columns("KazeiShiireKingaku10D")
            Me.columnKazeiShiireKingaku10E = MyBase.Columns("KazeiShiireKingaku10E")
            Me.columnKazeiShiireKingaku10F = MyBase.Columns("KazeiShiireKingaku10F")
            Me.columnKazeiShiireKaribarai11 = MyBase.Columns("KazeiShiireKaribarai11")
            Me.columnKazeiShiireZeikomi11 = MyBase.Columns("KazeiShiireZeikomi11")
            Me.columnKazeiShiireKingaku11 = MyBase.Columns("KazeiShiireKingaku11")
            Me.columnKazeiShiireKaribarai12 = MyBase.Columns("KazeiShiireKaribarai12")
            Me.columnKazeiShiireZeikomi12 = MyBase.Columns("KazeiShiireZeikomi12")
            Me.columnKazeiShiireKingaku12 = MyBase.Columns("KazeiShiireKingaku12")
            Me.columnKazeiShiireKaribarai13 = MyBase.Columns("KazeiShiireKaribarai13")
            Me.columnKazeiShiireZeikomi13 = MyBase.Columns("KazeiShiireZeikomi13")
            Me.columnKazeiShiireKingaku13 = MyBase.Columns("KazeiShiireKingaku13")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
    End Class
    
    Partial Public Class T_Shz10PerKazeiShiireRow
        ''' <summary>
        ''' Each SetXxxNull stores DBNull.Value in its column through the table's cached column
        ''' reference. If that column disallows nulls, the assignment throws NoNullAllowedException.
        ''' The change follows normal row editing, so it counts as a modification until
        ''' AcceptChanges.
        ''' </summary>
        Public Sub SetKazeiShiireKingaku3Null()
            Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetKazeiShiireKingaku4Null()
            Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetKazeiShiireKingaku5Null()
            Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetKazeiShiireKingaku6Null()
            Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetKazeiShiireKingaku9Null()
            Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each IsXxxNull returns True only when the stored value is DBNull, as tested by
        ''' DataRow.IsNull. Calling it before reading a value-typed column avoids the cast failure
        ''' that DBNull would cause.
        ''' </summary>
        Public Function IsKazeiShiireKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10Column)
        End Function
        
        Public Sub SetKazeiShiireKingaku10Null()
            Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for column 11's Kingaku value, using the same cached-column lookup as the
        ''' other IsXxxNull functions.
        ''' </summary>
        Public Function IsKazeiShiireKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku11Column)
        End Function
        
        Public Sub SetKazeiShiireKingaku11Null()
            Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku11Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetKazeiShiireKingaku12Null()
            Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku12Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for column 13's Kingaku value. It pairs with SetKazeiShiireKingaku13Null
        ''' below, which writes the DBNull this function detects.
        ''' </summary>
        Public Function IsKazeiShiireKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku13Column)
        End Function
        
        Public Sub SetKazeiShiireKingaku13Null()
            Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku13Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event argument class passed to the four row events. The row and action are fixed in the
    ''' constructor and exposed only through read-only properties, so a handler cannot swap the row
    ''' it was given.
    ''' </summary>
    Public Class T_Shz10PerKazeiShiireRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_Shz10PerKazeiShiireRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments as given, without checks, so a Nothing row passed here reaches
        ''' handlers unchanged.
        ''' </summary>
        Public Sub New(ByVal row As T_Shz10PerKazeiShiireRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row the event refers to, exactly as passed to the constructor.
        ''' </summary>
        Public ReadOnly Property Row() As T_Shz10PerKazeiShiireRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction that caused the event, for example Add for a new row or Delete for a
        ''' removed one.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
