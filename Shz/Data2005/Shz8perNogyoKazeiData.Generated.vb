Option Strict Off
Option Explicit On

'''<summary>
'''Shz8perNogyoKazeiData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz8perNogyoKazeiData
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, so code that compares either
    ''' value sees one identifier. Changing one without the other lets the two drift apart.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz8perNogyoKazeiData"
    
    ''' <summary>
    ''' Cached reference to the one table this class builds. InitClass fills it with a new instance,
    ''' and InitVars re-reads it from Tables by name. Once a table with that name is no longer in
    ''' Tables, the field becomes Nothing.
    ''' </summary>
    Private tableT_Shz8perNogyoKazei As T_Shz8perNogyoKazeiDataTable
    
    ''' <summary>
    ''' Builds the whole schema between BeginInit and EndInit, then wires SchemaChanged. The handler
    ''' is attached only after InitClass has added the table, so that first Add never reaches
    ''' SchemaChanged. Later removals from Tables or Relations do reach it.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections, so a removal from either one triggers the
        ' same InitVars refresh. Removing the handler later needs this same delegate value for
        ' each collection.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field instead of looking the table up on each call. It stays in step with
    ''' Tables only because SchemaChanged and Clone call InitVars. For example, after Tables.Remove
    ''' of this table on an instance built by the public constructor, the property returns Nothing.
    ''' </summary>
    Public ReadOnly Property T_Shz8perNogyoKazei() As T_Shz8perNogyoKazeiDataTable
        Get
            Return Me.tableT_Shz8perNogyoKazei
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the schema through InitClass inside its own BeginInit/EndInit pair. Unlike the
    ''' public constructor, it does not attach SchemaChanged to Tables or Relations. On an instance
    ''' set up this way, removing the table leaves the cached field pointing at the removed object
    ''' until InitVars is called.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The result of the base Clone is cast to this class, so the base must return an instance of
    ''' this type, or CType throws InvalidCastException. InitVars then points cln's cached field at
    ''' the table held in cln's own Tables collection. SchemaSerializationMode is copied separately
    ''' so the clone serializes its schema the same way this instance does.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Shz8perNogyoKazeiData = CType(MyBase.Clone,Shz8perNogyoKazeiData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Convenience overload that always passes True. It refreshes the cached table field and also
    ''' calls the table's own InitVars when the table exists.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads the table from Tables under the fixed name "T_Shz8perNogyoKazei". If no table has
    ''' that name, the indexer yields Nothing. If a table with that name is not a
    ''' T_Shz8perNogyoKazeiDataTable, CType throws InvalidCastException. Passing False refreshes
    ''' only this field and leaves the table's own InitVars uncalled.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_Shz8perNogyoKazei = CType(MyBase.Tables("T_Shz8perNogyoKazei"),T_Shz8perNogyoKazeiDataTable)
        If (initTable = true) Then
            ' The Nothing check matters when the table has just been removed. Without it, the
            ' nested InitVars call would throw NullReferenceException after SchemaChanged reacts
            ' to that removal.
            If (Not (Me.tableT_Shz8perNogyoKazei) Is Nothing) Then
                Me.tableT_Shz8perNogyoKazei.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the data-set-wide options, then creates the single T_Shz8perNogyoKazeiDataTable and
    ''' adds it to Tables. It is called from the constructor and from InitializeDerivedDataSet. On
    ''' an instance that already holds a table with this name, the Add would be rejected by Tables
    ''' with a DuplicateNameException.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "Shz8perNogyoKazeiData"
        Me.Prefix = ""
        ' With EnforceConstraints True, a change that breaks a unique or foreign-key constraint on
        ' any table of this data set throws at the point of the change. With False, the violation
        ' would only surface once constraints are switched back on.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization of this data set carry the full schema with the data.
        ' Clone copies this setting explicitly, so a clone behaves the same when serialized.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_Shz8perNogyoKazei = New T_Shz8perNogyoKazeiDataTable()
        MyBase.Tables.Add(Me.tableT_Shz8perNogyoKazei)
        ' String comparisons in this data set distinguish case, for example in Select filters,
        ' sorting and unique constraints. Under this setting "abc" and "ABC" are two distinct
        ' values, and both can sit in a unique column.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Reacts only to Remove; Add and Refresh actions are ignored. A removal from Relations also
    ''' ends up here and simply re-reads the same table by name. Example:
    ''' ds.Tables.Remove(ds.T_Shz8perNogyoKazei) gives a Remove action, InitVars runs, the name
    ''' lookup finds nothing, and ds.T_Shz8perNogyoKazei now returns Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Handler signature for row events that pass a typed T_Shz8perNogyoKazeiRowChangeEvent instead
    ''' of the untyped DataRowChangeEventArgs, so handlers get the row and action without a cast.
    ''' </summary>
    Public Delegate Sub T_Shz8perNogyoKazeiRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz8perNogyoKazeiRowChangeEvent)
    
    Partial Public Class T_Shz8perNogyoKazeiDataTable
        ''' <summary>
        ''' Sets TableName before InitClass so the table carries "T_Shz8perNogyoKazei", the name the
        ''' data set's InitVars looks up. Under any other name, the data set's cached field would
        ''' turn to Nothing after its next refresh.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz8perNogyoKazei"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty table that carries only table-level settings from an existing DataTable;
        ''' no columns or rows are copied here. The source table must belong to a DataSet, because
        ''' each comparison reads table.DataSet; a table with no DataSet makes the first comparison
        ''' throw NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' data set's values. A value the source merely inherited from its data set therefore
            ' stays inherited here, instead of being pinned on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, "ja-JP" against "en-US"
            ' differ, so the source table's Locale is copied; two identical names skip the
            ' assignment.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the owning data set
            ' holds, so this table always matches the source in these two settings.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each ...Column property returns a stored DataColumn field, not a lookup in Columns by
        ''' name. The row class passes these objects to its indexer and to IsNull, so a column is
        ''' addressed by object identity rather than by a string that could be misspelled.
        ''' </summary>
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the same stored column object on every call. Comparing it with
        ''' Columns("NaibuID") by reference shows whether the field and the collection still agree.
        ''' </summary>
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only: callers cannot swap the column through this property. Only code inside the
        ''' table class can reassign the field behind it.
        ''' </summary>
        Public ReadOnly Property NogyoKazeiZeiTekiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiZeiTekiyoKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Together with the accessors that follow, this exposes each column as its own property,
        ''' so a column that is renamed in the schema keeps being reached through the same accessor.
        ''' </summary>
        Public ReadOnly Property NogyoKazei1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei1A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei1B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei1C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei1D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei1E
            End Get
        End Property
        
        ''' <summary>
        ''' The row's Set...Null and Is...Null helpers for the NogyoKazei2 columns go through
        ''' accessors like this one to reach the column object.
        ''' </summary>
        Public ReadOnly Property NogyoKazei2KajiAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2KajiA
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei2KajiCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2KajiC
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei2KajiDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2KajiD
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei2KajiEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2KajiE
            End Get
        End Property
        
        ''' <summary>
        ''' SetNogyoKazei2JigyoANull and IsNogyoKazei2JigyoANull in the row class both reach the
        ''' column through this property. A wrong column returned here would make both act on that
        ''' wrong column.
        ''' </summary>
        Public ReadOnly Property NogyoKazei2JigyoAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2JigyoA
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei2JigyoBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2JigyoB
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei2JigyoCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2JigyoC
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei2JigyoDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2JigyoD
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei2JigyoEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2JigyoE
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei3A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei3B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei3C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei3D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei3EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei3E
            End Get
        End Property
        
        ''' <summary>
        ''' Used by IsNogyoKazeiMiseiCNull and SetNogyoKazeiMiseiCNull in the row class, so the null
        ''' check and the null write always address the same column object.
        ''' </summary>
        Public ReadOnly Property NogyoKazeiMiseiCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiMiseiC
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazeiMiseiDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiMiseiD
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazeiMiseiEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiMiseiE
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei4A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei4B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei4C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei4D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei4EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei4E
            End Get
        End Property
        
        ''' <summary>
        ''' The row's IsNogyoKazei5ANull and SetNogyoKazei5ANull both depend on this getter; it
        ''' returns whatever the field holds, without checking it.
        ''' </summary>
        Public ReadOnly Property NogyoKazei5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei5A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei6A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei7A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei8A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei8B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei8C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei8D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei8EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei8E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei9A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei9B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei9C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei9D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei9EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei9E
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the field directly, so reading it costs no search of Columns however many
        ''' columns the table holds.
        ''' </summary>
        Public ReadOnly Property NogyoKazei10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei10A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei10BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei10B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei10C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei10D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei10EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei10E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei11A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei11B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei11C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei11DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei11D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei11EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei11E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei12A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei12B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei12C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei12DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei12D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei12EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei12E
            End Get
        End Property
        
        ''' <summary>
        ''' Returned without copying, so a caller gets the live column object. Changing a property
        ''' on it, such as AllowDBNull, changes the column itself.
        ''' </summary>
        Public ReadOnly Property NogyoKazei13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei13A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei13C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei13DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei13D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei13EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei13E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei14A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei14C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei14DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei14D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei14EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei14E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei15A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei15C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei15DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei15D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei15EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei15E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei16AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei16A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei16CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei16C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei16DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei16D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei16EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei16E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei17AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei17A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei17BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei17B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei17CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei17C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei17DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei17D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei17EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei17E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei18AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei18A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei18CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei18C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei18DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei18D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei18EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei18E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei19AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei19A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei19BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei19B
            End Get
        End Property
        
        ''' <summary>
        ''' The row's IsNogyoKazei20ANull and SetNogyoKazei20ANull reach their column through this
        ''' accessor.
        ''' </summary>
        Public ReadOnly Property NogyoKazei20AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei20A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei20BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei20B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei21AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei21A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei21BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei21B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei21CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei21C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei21DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei21D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei21EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei21E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei22AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei22A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei22BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei22B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei22CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei22C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei22DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei22D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei22EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei22E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei23AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei23A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei23BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei23B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei24AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei24A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei24BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei24B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei24CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei24C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei24DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei24D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei24EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei24E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei25AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei25A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei25BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei25B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei25CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei25C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei25DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei25D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei25EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei25E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei26AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei26A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei26BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei26B
            End Get
        End Property
        
        ''' <summary>
        ''' Like every accessor here, it returns the DataColumn object, not a value. Values are read
        ''' and written per row through the row's indexer.
        ''' </summary>
        Public ReadOnly Property NogyoKazeiName27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiName27
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei27AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei27A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei27BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei27B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei27CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei27C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei27DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei27D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei27EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei27E
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the column object for NogyoKazeiName28 in the same read-only way as the numbered
        ''' accessors around it.
        ''' </summary>
        Public ReadOnly Property NogyoKazeiName28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiName28
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei28AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei28A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei28BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei28B
            End Get
        End Property
        
        ''' <summary>
        ''' The last accessor in this list. Like the rest, it has a getter only and no setter.
        ''' </summary>
        Public ReadOnly Property NogyoKazei28CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei28C
            End Get
        End Property
    End Class
    
    Partial Public Class T_Shz8perNogyoKazeiRow
        ''' <summary>
        ''' Writes DBNull.Value through the row's default indexer, keyed by the column object. The
        ''' write raises the table's ColumnChanging and ColumnChanged events. On an attached
        ''' Unchanged row it sets RowState to Modified, and the old value stays readable as the
        ''' Original version until AcceptChanges.
        ''' </summary>
        Public Sub SetNogyoKazei2KajiCNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' If the column's AllowDBNull is False, this assignment throws NoNullAllowedException, and
        ''' the row keeps its previous value in NogyoKazei2KajiD.
        ''' </summary>
        Public Sub SetNogyoKazei2KajiDNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.IsNull with a column reads the row's default version: the proposed value while
        ''' BeginEdit is open, otherwise the current value. It returns True only when that value is
        ''' DBNull.Value.
        ''' </summary>
        Public Function IsNogyoKazei2JigyoANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoAColumn)
        End Function
        
        ''' <summary>
        ''' Worked trace: row.SetNogyoKazei2JigyoANull() followed by row.IsNogyoKazei2JigyoANull()
        ''' returns True. Writing any non-null value into the column afterwards makes the check
        ''' return False again.
        ''' </summary>
        Public Sub SetNogyoKazei2JigyoANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoAColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' On a newly created row, the column starts from its DefaultValue. So this returns True
        ''' for a fresh row unless that DefaultValue is something other than DBNull.
        ''' </summary>
        Public Function IsNogyoKazei2JigyoBNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoBColumn)
        End Function
        
        ''' <summary>
        ''' Called between BeginEdit and EndEdit, the null is only proposed: EndEdit makes it
        ''' current, and CancelEdit drops it. Outside an edit, it becomes the current value at once.
        ''' </summary>
        Public Sub SetNogyoKazei2JigyoBNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoBColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' On a row whose RowState is Deleted, writing through the indexer throws
        ''' DeletedRowInaccessibleException, so this setter cannot clear a value on a deleted row.
        ''' </summary>
        Public Sub SetNogyoKazei2JigyoCNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' If the column is ReadOnly and the row is attached to its table, the write throws
        ''' ReadOnlyException instead of storing DBNull.
        ''' </summary>
        Public Sub SetNogyoKazei2JigyoDNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with SetNogyoKazei3ANull below. Both reach the column through the row's
        ''' tableT_Shz8perNogyoKazei reference, so they always look at the same column of the same
        ''' table.
        ''' </summary>
        Public Function IsNogyoKazei3ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei3AColumn)
        End Function
        
        ''' <summary>
        ''' After this call, RejectChanges on an attached row restores the value held before the
        ''' last AcceptChanges, undoing the null.
        ''' </summary>
        Public Sub SetNogyoKazei3ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull counts as null here: an empty string or a zero stored in the column gives
        ''' False.
        ''' </summary>
        Public Function IsNogyoKazei3BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei3BColumn)
        End Function
        
        ''' <summary>
        ''' The write goes through the same indexer as any other value assignment, so handlers
        ''' attached to ColumnChanging see DBNull.Value as the proposed value.
        ''' </summary>
        Public Sub SetNogyoKazei3BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' If a unique constraint covers this column and constraints are enforced, a null counts as
        ''' a value for that constraint: a second DBNull can break the rule.
        ''' </summary>
        Public Sub SetNogyoKazei3CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei3DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei3DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the null state of NogyoKazeiMiseiC without reading or converting the stored
        ''' value.
        ''' </summary>
        Public Function IsNogyoKazeiMiseiCNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazeiMiseiCColumn)
        End Function
        
        ''' <summary>
        ''' Paired with IsNogyoKazeiMiseiCNull: after this call the check returns True, until a
        ''' non-null value is written.
        ''' </summary>
        Public Sub SetNogyoKazeiMiseiCNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiMiseiCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Sets only NogyoKazeiMiseiD; other columns of the row keep their values, and this change
        ''' alone is what AcceptChanges or RejectChanges will settle for this column.
        ''' </summary>
        Public Sub SetNogyoKazeiMiseiDNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiMiseiDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each SetNogyoKazei4…Null call is a separate write. Clearing 4A through 4E one by one
        ''' raises five rounds of column-change events, one per call.
        ''' </summary>
        Public Sub SetNogyoKazei4ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei4BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei4CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei4DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Setting a column that already holds DBNull still goes through the indexer, so
        ''' ColumnChanging and ColumnChanged still fire for that write.
        ''' </summary>
        Public Sub SetNogyoKazei4ENull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei4EColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The default-version rule applies here too: during an open edit this reports the proposed
        ''' value for NogyoKazei5A, not the value stored before BeginEdit.
        ''' </summary>
        Public Function IsNogyoKazei5ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei5AColumn)
        End Function
        
        Public Sub SetNogyoKazei5ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei5AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and does not change the row, so calling it repeatedly always gives
        ''' the same answer until the column is written.
        ''' </summary>
        Public Function IsNogyoKazei6ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei6AColumn)
        End Function
        
        Public Sub SetNogyoKazei6ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei6AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears NogyoKazei7A through the row's indexer, with the same AllowDBNull, ReadOnly and
        ''' deleted-row rules as the other setters.
        ''' </summary>
        Public Sub SetNogyoKazei7ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei7AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True right after SetNogyoKazei8ANull. It also returns True for a value loaded as
        ''' DBNull from outside, since both end up as DBNull in the row.
        ''' </summary>
        Public Function IsNogyoKazei8ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei8AColumn)
        End Function
        
        Public Sub SetNogyoKazei8ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei8BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei8BColumn)
        End Function
        
        ''' <summary>
        ''' For a detached row (RowState Detached), the write still stores DBNull in the row. The
        ''' table's column-change events fire for the write even though the row is not in the
        ''' table's Rows.
        ''' </summary>
        Public Sub SetNogyoKazei8BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei8CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei8DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei8DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A quick null check on NogyoKazei9A that avoids reading the value through the indexer
        ''' first.
        ''' </summary>
        Public Function IsNogyoKazei9ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei9AColumn)
        End Function
        
        Public Sub SetNogyoKazei9ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei9BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei9BColumn)
        End Function
        
        Public Sub SetNogyoKazei9BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei9CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei9DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked case: during BeginEdit, after SetNogyoKazei10ANull, this returns True. After
        ''' CancelEdit it reports the value held before BeginEdit.
        ''' </summary>
        Public Function IsNogyoKazei10ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei10AColumn)
        End Function
        
        Public Sub SetNogyoKazei10ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei10BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei10BColumn)
        End Function
        
        Public Sub SetNogyoKazei10BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei10CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei10DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reads only the row's current or proposed value. The Original version kept since the last
        ''' AcceptChanges does not affect the result.
        ''' </summary>
        Public Function IsNogyoKazei11ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei11AColumn)
        End Function
        
        Public Sub SetNogyoKazei11ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei11BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei11BColumn)
        End Function
        
        Public Sub SetNogyoKazei11BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei11CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei11DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this before using the value of NogyoKazei12A as a number or text, since
        ''' DBNull.Value cannot be converted to those types.
        ''' </summary>
        Public Function IsNogyoKazei12ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei12AColumn)
        End Function
        
        Public Sub SetNogyoKazei12ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei12BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei12BColumn)
        End Function
        
        Public Sub SetNogyoKazei12BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei12CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei12DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports the null state of NogyoKazei13A only; the other NogyoKazei13 columns have their
        ''' own Set…Null helpers.
        ''' </summary>
        Public Function IsNogyoKazei13ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei13AColumn)
        End Function
        
        Public Sub SetNogyoKazei13ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei13CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei13DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same check as the other Is…Null helpers, applied to NogyoKazei14A through the column
        ''' object from the table class.
        ''' </summary>
        Public Function IsNogyoKazei14ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei14AColumn)
        End Function
        
        Public Sub SetNogyoKazei14ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei14CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei14DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei14DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei15ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei15AColumn)
        End Function
        
        Public Sub SetNogyoKazei15ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei15CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei15DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei15DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For a row whose RowState is Deleted, asking for the default version of its data is
        ''' refused by DataRow, so this check is meant for rows that are still live.
        ''' </summary>
        Public Function IsNogyoKazei16ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei16AColumn)
        End Function
        
        Public Sub SetNogyoKazei16ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei16CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei16DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei16DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' After AcceptChanges following SetNogyoKazei17ANull, the null becomes the Original value
        ''' as well, and RejectChanges no longer brings the old value back.
        ''' </summary>
        Public Function IsNogyoKazei17ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei17AColumn)
        End Function
        
        Public Sub SetNogyoKazei17ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei17BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei17BColumn)
        End Function
        
        Public Sub SetNogyoKazei17BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei17CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei17DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei17DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei18ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei18AColumn)
        End Function
        
        Public Sub SetNogyoKazei18ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei18CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei18DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei18DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei19ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei19AColumn)
        End Function
        
        Public Sub SetNogyoKazei19ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei19AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei19BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei19BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Useful before copying NogyoKazei20A into another row: DBNull written there faces that
        ''' column's own AllowDBNull rule.
        ''' </summary>
        Public Function IsNogyoKazei20ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei20AColumn)
        End Function
        
        Public Sub SetNogyoKazei20ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei20AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei20BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei20BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Works on one row at a time. Finding every row where NogyoKazei21A is null means calling
        ''' it per row, or filtering the table with an expression.
        ''' </summary>
        Public Function IsNogyoKazei21ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei21AColumn)
        End Function
        
        Public Sub SetNogyoKazei21ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei21BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei21BColumn)
        End Function
        
        Public Sub SetNogyoKazei21BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei21CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei21DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei21DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei22ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei22AColumn)
        End Function
        
        Public Sub SetNogyoKazei22ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei22BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei22BColumn)
        End Function
        
        Public Sub SetNogyoKazei22BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei22CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei22DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei22DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Depends on the row's table reference pointing at the T_Shz8perNogyoKazeiDataTable that
        ''' owns the row. The column object is taken from that table, not looked up by name.
        ''' </summary>
        Public Function IsNogyoKazei23ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei23AColumn)
        End Function
        
        Public Sub SetNogyoKazei23ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei23AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei23BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei23BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei24ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei24AColumn)
        End Function
        
        Public Sub SetNogyoKazei24ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei24BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei24BColumn)
        End Function
        
        Public Sub SetNogyoKazei24BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei24CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei24DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei24DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Paired with SetNogyoKazei25ANull, which makes this return True, and with any non-null
        ''' assignment, which makes it return False.
        ''' </summary>
        Public Function IsNogyoKazei25ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei25AColumn)
        End Function
        
        Public Sub SetNogyoKazei25ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei25AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei25BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei25BColumn)
        End Function
        
        Public Sub SetNogyoKazei25BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei25BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei25CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei25CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei25DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei25DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True for DBNull only; a column holding Nothing assigned through the indexer is
        ''' stored as DBNull as well, so both read as null here.
        ''' </summary>
        Public Function IsNogyoKazei26ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei26AColumn)
        End Function
        
        Public Sub SetNogyoKazei26ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei26AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei26BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei26BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei27ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei27AColumn)
        End Function
        
        Public Sub SetNogyoKazei27ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei27AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei27BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei27BColumn)
        End Function
        
        Public Sub SetNogyoKazei27BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei27BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei27CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei27CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei27DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei27DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same rule as the other checks: it inspects the default version of NogyoKazei28A, which
        ''' is the proposed value during an edit.
        ''' </summary>
        Public Function IsNogyoKazei28ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei28AColumn)
        End Function
        
        Public Sub SetNogyoKazei28ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei28AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei28BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei28BColumn)
        End Function
        
        Public Sub SetNogyoKazei28BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei28BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei28CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei28CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei28DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei28DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The check reaches NogyoKazei29A through the row's table reference, the same path the
        ''' setter below uses.
        ''' </summary>
        Public Function IsNogyoKazei29ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei29AColumn)
        End Function
        
        Public Sub SetNogyoKazei29ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei29AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei29BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei29BColumn)
        End Function
        
        Public Sub SetNogyoKazei29BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei29BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei29CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei29CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei29DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei29DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' With SetNogyoKazei30ANull, this gives a null test and a null write on the same column
        ''' object.
        ''' </summary>
        Public Function IsNogyoKazei30ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei30AColumn)
        End Function
        
        Public Sub SetNogyoKazei30ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei30AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei30BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei30BColumn)
        End Function
        
        Public Sub SetNogyoKazei30BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei30BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei30CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei30CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei30DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei30DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears NogyoKazei31A; the writes for 31A through 31E are independent, and a failure on
        ''' one leaves the others as they were.
        ''' </summary>
        Public Sub SetNogyoKazei31ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei31AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei31BNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei31BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei31CNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei31CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei31DNull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei31DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei31ENull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei31EColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports True when NogyoKazei32A holds DBNull in the row's default version, and False for
        ''' any stored value.
        ''' </summary>
        Public Function IsNogyoKazei32ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei32AColumn)
        End Function
        
        Public Sub SetNogyoKazei32ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei32AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei33ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei33AColumn)
        End Function
        
        Public Sub SetNogyoKazei33ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei33AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A constant-time check of one column that does not touch the row's other values or its
        ''' RowState.
        ''' </summary>
        Public Function IsNogyoKazei34ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perNogyoKazei.NogyoKazei34AColumn)
        End Function
        
        Public Sub SetNogyoKazei34ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei34AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null write like the others; when constraints are enforced, any constraint on
        ''' NogyoKazei35A is checked as part of the change.
        ''' </summary>
        Public Sub SetNogyoKazei35ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei35AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears NogyoKazei36A through the indexer. On an Unchanged attached row this alone moves
        ''' RowState to Modified.
        ''' </summary>
        Public Sub SetNogyoKazei36ANull()
            Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei36AColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event data for typed row events: pairs the affected T_Shz8perNogyoKazeiRow with the
    ''' DataRowAction that happened to it. Both are fixed at construction and exposed read-only.
    ''' </summary>
    Public Class T_Shz8perNogyoKazeiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set only by the constructor; no member of this class changes it afterwards.
        ''' </summary>
        Private eventRow As T_Shz8perNogyoKazeiRow
        
        ''' <summary>
        ''' The DataRowAction given at construction, for example Add, Change, Delete or Commit. It
        ''' is kept as passed, without checks.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments unchanged. A row of Nothing is accepted, and Row then simply
        ''' returns Nothing.
        ''' </summary>
        Public Sub New(ByVal row As T_Shz8perNogyoKazeiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the exact row object given to the constructor, so a handler can change that
        ''' row's values directly.
        ''' </summary>
        Public ReadOnly Property Row() As T_Shz8perNogyoKazeiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets a handler tell what happened to Row, for instance skipping work when the action is
        ''' Commit rather than Change.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
