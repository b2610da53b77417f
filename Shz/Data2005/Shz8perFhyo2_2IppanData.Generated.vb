Option Strict Off
Option Explicit On

'''<summary>
'''Shz8perFhyo2_2IppanData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz8perFhyo2_2IppanData
    ''' <summary>
    ''' Builds a typed DataSet with one table, T_Shz8perFhyo2_2Ippan, and keeps a typed field that
    ''' points at it. The public constructor and InitializeDerivedDataSet both run InitClass between
    ''' BeginInit and EndInit, but only the constructor hooks SchemaChanged onto the Tables and
    ''' Relations collections. After a table or relation is removed, and after Clone, InitVars looks
    ''' the table up again by its fixed name and then calls the table's own InitVars. The nested
    ''' table class exposes its DataColumns through read-only properties, along with a row count, a
    ''' typed indexer, four row events and a typed Add. TypeDataSetId holds the same text that
    ''' InitClass assigns to DataSetName.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz8perFhyo2_2IppanData"
    
    ''' <summary>
    ''' Typed handle on the one table. InitClass sets it and InitVars re-reads it, so once the
    ''' constructor's handler has seen the table removed, it holds Nothing.
    ''' </summary>
    Private tableT_Shz8perFhyo2_2Ippan As T_Shz8perFhyo2_2IppanDataTable
    
    ''' <summary>
    ''' The handler is attached only after InitClass has added the table, so building the schema
    ''' never reaches SchemaChanged. An Add would be ignored there anyway, because only Remove
    ''' actions are acted on.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both collections, so removing a relation also re-runs InitVars and
        ' re-reads the table field, even though no relation is created here.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than searching Tables by name, so it is fast but reflects
    ''' only the last InitClass or InitVars.
    ''' </summary>
    Public ReadOnly Property T_Shz8perFhyo2_2Ippan() As T_Shz8perFhyo2_2IppanDataTable
        Get
            Return Me.tableT_Shz8perFhyo2_2Ippan
        End Get
    End Property
    
    ''' <summary>
    ''' Builds the same schema as the public constructor but attaches no SchemaChanged handler, so
    ''' on an instance built this way a later table removal does not refresh the field unless
    ''' InitVars is called.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone creates the table objects of the copy itself, so the copy's typed field is
    ''' bound again by name before the copy is returned. Without that step, T_Shz8perFhyo2_2Ippan on
    ''' the copy would not return the table the copy actually holds.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Shz8perFhyo2_2IppanData = CType(MyBase.Clone,Shz8perFhyo2_2IppanData)
        cln.InitVars
        ' Copied explicitly so that the copy serializes its schema in the same mode as this
        ' instance.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Used by Clone and SchemaChanged. It always passes True, so the table's own InitVars runs
    ''' whenever the table is found.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' A missing table makes the lookup return Nothing and the nested call is skipped. A table with
    ''' this name but of another class makes the CType throw InvalidCastException. With initTable
    ''' False, only the dataset-level field is refreshed.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_Shz8perFhyo2_2Ippan = CType(MyBase.Tables("T_Shz8perFhyo2_2Ippan"),T_Shz8perFhyo2_2IppanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Shz8perFhyo2_2Ippan) Is Nothing) Then
                Me.tableT_Shz8perFhyo2_2Ippan.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' EnforceConstraints True makes a constraint breach throw at the row add or edit that causes
    ''' it. IncludeSchema makes the serialized form carry the full schema. CaseSensitive is set
    ''' last, after the table is already in Tables.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "Shz8perFhyo2_2IppanData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's public constructor names the table and runs its InitClass between BeginInit
        ' and EndInit, so the table is fully built before Tables.Add sees it.
        Me.tableT_Shz8perFhyo2_2Ippan = New T_Shz8perFhyo2_2IppanDataTable()
        MyBase.Tables.Add(Me.tableT_Shz8perFhyo2_2Ippan)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Reacts only to Remove; Add and Refresh are ignored. For example,
    ''' ds.Tables.Remove("T_Shz8perFhyo2_2Ippan") raises Remove, InitVars finds no table with that
    ''' name, and ds.T_Shz8perFhyo2_2Ippan then returns Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_Shz8perFhyo2_2IppanDataTable
        ''' <summary>
        ''' TableName is set before InitClass, so the name that the dataset's InitVars searches for
        ''' is in place from the start.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz8perFhyo2_2Ippan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from another table; it creates no columns and fills no
        ''' column fields. The argument must belong to a DataSet, because table.DataSet is
        ''' dereferenced in each comparison. CaseSensitive, Locale and Namespace are copied only
        ''' when they differ from the owning dataset's values, so otherwise the copy keeps following
        ''' the dataset's settings.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so ja-JP against ja-JP counts as equal
            ' and the copy's Locale is left alone.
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
        ''' Each accessor returns its cached column field without any lookup, so it shows whatever
        ''' the table's column fields hold at that moment.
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
        ''' Number 1 has A, B and C amounts, each followed by a Kbn column named after it, and then
        ''' a D column with no Kbn partner.
        ''' </summary>
        Public ReadOnly Property Fhyo2_2Kingaku1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku1AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku1BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku1CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku1D
            End Get
        End Property
        
        ''' <summary>
        ''' Numbers 2 through 7 each expose only a D column, with no A, B, C or Kbn columns.
        ''' </summary>
        Public ReadOnly Property Fhyo2_2Kingaku2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku2D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku3D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku4D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku5DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku5D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku6DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku6D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku7DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku7D
            End Get
        End Property
        
        ''' <summary>
        ''' KazeiUriageRate and its Kbn column sit between the number 7 and number 8 columns,
        ''' outside the numbered naming.
        ''' </summary>
        Public ReadOnly Property KazeiUriageRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageRate
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageRateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageRateKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Numbers 8 and 9 repeat the number 1 pattern: A, B and C each paired with a Kbn column,
        ''' then D on its own.
        ''' </summary>
        Public ReadOnly Property Fhyo2_2Kingaku8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku8A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku8AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku8AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku8B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku8BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku8BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku8C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku8CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku8CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku8D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku9D
            End Get
        End Property
        
        ''' <summary>
        ''' Numbers 10 through 19 have A, B, C and D columns with no Kbn partners.
        ''' </summary>
        Public ReadOnly Property Fhyo2_2Kingaku10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku10BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku10D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku11A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku11B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku11C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku11DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku11D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku12A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku12B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku12C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku12DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku12D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku13A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku13B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku13C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku13DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku13D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku14A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku14B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku14C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku14DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku14D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku15A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku15B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku15C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku15DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku15D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku16AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku16A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku16BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku16B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku16CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku16C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku16DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku16D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku17AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku17A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku17BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku17B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku17CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku17C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku17DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku17D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku18AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku18A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku18BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku18B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku18CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku18C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku18DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku18D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku19AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku19A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku19BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku19B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku19CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku19C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku19DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku19D
            End Get
        End Property
        
        ''' <summary>
        ''' Numbers 20 and 21 return to the paired pattern: A, B and C with Kbn columns, then a
        ''' plain D.
        ''' </summary>
        Public ReadOnly Property Fhyo2_2Kingaku20AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku20A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku20AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku20AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku20BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku20B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku20BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku20BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku20CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku20C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku20CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku20CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku20DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku20D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku21AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku21A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku21AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku21AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku21BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku21B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku21BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku21BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku21CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku21C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku21CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku21CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku21DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku21D
            End Get
        End Property
        
        ''' <summary>
        ''' Number 22 has plain A to D columns and is the last numbered group.
        ''' </summary>
        Public ReadOnly Property Fhyo2_2Kingaku22AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku22A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku22BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku22B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku22CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku22C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_2Kingaku22DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_2Kingaku22D
            End Get
        End Property
        
        ''' <summary>
        ''' The three columns after the amounts carry RowVersion and the last-update user and time.
        ''' </summary>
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
        ''' Same value as Rows.Count: 0 for an empty table, and rows removed with Rows.Remove are no
        ''' longer counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Rows(index) throws IndexOutOfRangeException for a negative index or one not less than
        ''' Count. The CType throws InvalidCastException if the stored row is of another class.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz8perFhyo2_2IppanRow
            Get
                Return CType(Me.Rows(index),T_Shz8perFhyo2_2IppanRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events use T_Shz8perFhyo2_2IppanRowChangeEventHandler, a delegate of this
        ''' program, rather than DataRowChangeEventHandler, in Changing/Changed and Deleting/Deleted
        ''' pairs.
        ''' </summary>
        Public Event T_Shz8perFhyo2_2IppanRowChanging As T_Shz8perFhyo2_2IppanRowChangeEventHandler
        
        Public Event T_Shz8perFhyo2_2IppanRowChanged As T_Shz8perFhyo2_2IppanRowChangeEventHandler
        
        Public Event T_Shz8perFhyo2_2IppanRowDeleting As T_Shz8perFhyo2_2IppanRowChangeEventHandler
        
        Public Event T_Shz8perFhyo2_2IppanRowDeleted As T_Shz8perFhyo2_2IppanRowChangeEventHandler
        
        ''' <summary>
        ''' DataRowCollection.Add rejects a row that already belongs to this or another table. When
        ''' the table sits in this dataset, a row that breaks a constraint throws, because
        ''' EnforceConstraints is True.
        ''' </summary>
        Public Overloads Sub AddT_Shz8perFhyo2_2IppanRow(ByVal row As T_Shz8perFhyo2_2IppanRow)
            Me.Rows.Add(row)
        End Sub
    End Class
End Class
