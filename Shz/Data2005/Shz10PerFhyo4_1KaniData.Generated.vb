Option Strict Off
Option Explicit On

'''<summary>
'''Shz10PerFhyo4_1KaniData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz10PerFhyo4_1KaniData
    Public Const TypeDataSetId As String = "Shz10PerFhyo4_1KaniData"
    
    Private tableT_Shz10PerFhyo4_1Kani As T_Shz10PerFhyo4_1KaniDataTable
    
    ''' <summary>
    ''' The constructor runs InitClass between BeginInit and EndInit, so the name, the options and
    ''' the one table are all set up as a single initialization. The two CollectionChanged handlers
    ''' are attached only after InitClass has added the table, so adding that first table never
    ''' reaches SchemaChanged. Only changes made to Tables or Relations after construction can reach
    ''' the handler.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both the Tables and the Relations collection. SchemaChanged
        ' ignores every action except Remove, so attaching it to Relations costs nothing for added
        ' relations. A removed relation still makes the cached table field be read again by name.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field without looking anything up. After the table has been removed from
    ''' Tables, SchemaChanged runs InitVars. The lookup by name in InitVars then finds no table, so
    ''' this property returns Nothing rather than the detached table.
    ''' </summary>
    Public ReadOnly Property T_Shz10PerFhyo4_1Kani() As T_Shz10PerFhyo4_1KaniDataTable
        Get
            Return Me.tableT_Shz10PerFhyo4_1Kani
        End Get
    End Property
    
    ''' <summary>
    ''' Lets the base DataSet rebuild this same schema through InitClass, inside its own BeginInit
    ''' and EndInit pair. Unlike the public constructor, this path does not attach SchemaChanged to
    ''' Tables or Relations. A table removed afterwards from an instance set up this way leaves the
    ''' cached field pointing at the removed table.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone gives a new instance of this class with the same structure but no rows. Calling
    ''' InitVars on the clone points the clone's cached table field at the table in its own Tables
    ''' collection, so the clone never reads or changes the source's table through its property.
    ''' SchemaSerializationMode is copied explicitly, so a clone serializes its schema in the same
    ''' way as this instance.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The CType cannot fail for this class as it stands, because the base clone creates an
        ' instance of the same runtime type.
        Dim cln As Shz10PerFhyo4_1KaniData = CType(MyBase.Clone,Shz10PerFhyo4_1KaniData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' The parameterless overload always passes True. The cached table field is refreshed, and the
    ''' table then also gets to run its own InitVars. Both SchemaChanged and Clone call this
    ''' overload.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads the table by the name "T_Shz10PerFhyo4_1Kani" instead of trusting the field, so the
    ''' field follows whatever Tables holds now. That literal must stay equal to the TableName set
    ''' in the table's public constructor, or the field always becomes Nothing. Example: after
    ''' Tables.Remove of the table, Tables("T_Shz10PerFhyo4_1Kani") returns Nothing, the CType keeps
    ''' Nothing, the field becomes Nothing and the null test skips the table's InitVars.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_Shz10PerFhyo4_1Kani = CType(MyBase.Tables("T_Shz10PerFhyo4_1Kani"),T_Shz10PerFhyo4_1KaniDataTable)
        ' With initTable set to False, only the data set's own field is refreshed and the table is
        ' left untouched.
        If (initTable = true) Then
            ' This guard stops a NullReferenceException when the named table is absent, for
            ' example just after it has been removed.
            If (Not (Me.tableT_Shz10PerFhyo4_1Kani) Is Nothing) Then
                Me.tableT_Shz10PerFhyo4_1Kani.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the identity and the options of the data set, then creates the single table and adds it
    ''' to Tables. Both the constructor and InitializeDerivedDataSet depend on this order.
    ''' </summary>
    Private Sub InitClass()
        ' This matches the TypeDataSetId constant character for character.
        Me.DataSetName = "Shz10PerFhyo4_1KaniData"
        Me.Prefix = ""
        ' With EnforceConstraints True, any constraints defined on the table are checked as rows
        ' change. A violation therefore raises an exception at once instead of waiting until
        ' constraints are switched on.
        Me.EnforceConstraints = true
        ' IncludeSchema writes the schema along with the data when the data set is serialized.
        ' Clone copies this setting to the clone.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table comes from its public constructor, which sets TableName to the same text that
        ' InitVars later looks up. It then runs the table's InitClass.
        Me.tableT_Shz10PerFhyo4_1Kani = New T_Shz10PerFhyo4_1KaniDataTable()
        MyBase.Tables.Add(Me.tableT_Shz10PerFhyo4_1Kani)
        ' This is set after the table has been added. A table that has not set CaseSensitive
        ' itself follows the data set, so string comparisons in the table are case sensitive.
        ' Example: "A" and "a" count as different values.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Handles CollectionChanged for both Tables and Relations. Only a Remove action re-reads the
    ''' cached field. Add and Refresh actions are ignored, because InitClass already holds the
    ''' reference to the table it added.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Signature shared by the four row events of the typed table. The argument carries the typed
    ''' row and the DataRowAction.
    ''' </summary>
    Public Delegate Sub T_Shz10PerFhyo4_1KaniRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz10PerFhyo4_1KaniRowChangeEvent)
    
    Partial Public Class T_Shz10PerFhyo4_1KaniDataTable
        ''' <summary>
        ''' Cached DataColumn references, one per column of the table. Each XxxColumn property below
        ''' returns its field as it stands, with no lookup by name. Until a field is assigned it
        ''' holds Nothing, and so does its property.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1X As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1D As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1_1X As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1_1D As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1_1DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1_1E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1_1EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku1_1F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku2X As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku2D As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku2E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku2F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku3X As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku3D As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku3E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku3F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku4X As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku4D As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku4DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku4E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku4EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku4F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku5X As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku5D As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku5DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku5E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku5EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku5F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku6X As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku6D As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku6E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku6F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku7X As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku7D As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku7E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku7F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku8X As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku8D As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku8E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku8F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku9X As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku9D As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku9E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku9F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku10F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku11X As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku11E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku11EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku11F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku12X As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku12E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku12EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku12F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku13X As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku13E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku13F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku14X As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku14E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku14F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku15X As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku15E As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku15F As Global.System.Data.DataColumn
        
        Private columnFhyo4_1Kingaku16F As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The last three columns follow the same pattern as the Fhyo4_1Kingaku fields: a private
        ''' field that is exposed only through a read-only property of the matching name.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass, and it is the exact key that the data set's InitVars
        ''' uses to find this table in Tables. Renaming the table here requires the same change
        ''' there.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz10PerFhyo4_1Kani"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from another DataTable into a new, empty instance. This constructor does
        ''' not call InitClass. The source must belong to a DataSet, because table.DataSet is
        ''' dereferenced without a check, and a table with no DataSet throws NullReferenceException
        ''' here.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source has its own
            ' value that differs from its data set's value. A value the source merely inherits
            ' therefore stays inherited in this table too. Example: when both the source and its
            ' data set are case sensitive, nothing is set here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString text, which for CultureInfo is the
            ' culture name. Example: "ja-JP" on the table against "en-US" on the data set counts
            ' as different, so the table's locale is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ from the data set.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each column property hands back the cached field directly. Code that reads rows by
        ''' column object gets Nothing if the field has not been assigned, and no exception is
        ''' thrown at this point.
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
        
        Public ReadOnly Property Fhyo4_1Kingaku1XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku1DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1DKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku1EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1EKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku1_1XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1_1X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku1_1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1_1D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku1_1DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1_1DKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku1_1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1_1E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku1_1EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1_1EKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku1_1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku1_1F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku2XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku2X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku2D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku2EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku2E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku2FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku2F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku3XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku3X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku3D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku3EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku3E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku3FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku3F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku4XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku4X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku4D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku4DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku4DKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku4EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku4E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku4EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku4EKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku4FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku4F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku5XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku5X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku5DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku5D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku5DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku5DKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku5EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku5E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku5EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku5EKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku5FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku5F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku6XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku6X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku6DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku6D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku6EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku6E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku6FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku6F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku7XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku7X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku7DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku7D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku7EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku7E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku7FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku7F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku8XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku8X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku8D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku8EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku8E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku8FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku8F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku9XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku9X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku9D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku9EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku9E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku9FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku9F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku10FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku10F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku11XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku11X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku11EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku11E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku11EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku11EKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku11FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku11F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku12XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku12X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku12EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku12E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku12EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku12EKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku12FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku12F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku13XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku13X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku13EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku13E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku13FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku13F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku14XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku14X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku14EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku14E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku14FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku14F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku15XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku15X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku15EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku15E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku15FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku15F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo4_1Kingaku16FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_1Kingaku16F
            End Get
        End Property
        
        ''' <summary>
        ''' This property follows the same pattern as the other column properties, returning the
        ''' field for the RowVersion column unchanged.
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
        ''' Equals Rows.Count. The count includes every row in the collection, whatever its state.
        ''' Rows marked Deleted stay counted until changes are accepted, so this number can be
        ''' larger than the number of rows visible in a view.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' A default property, so code can write table(i) and get a typed row. An index outside 0
        ''' to Count minus 1 throws from Rows(index). The CType throws InvalidCastException if a row
        ''' in the collection is not a T_Shz10PerFhyo4_1KaniRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz10PerFhyo4_1KaniRow
            Get
                Return CType(Me.Rows(index),T_Shz10PerFhyo4_1KaniRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four row events all use the typed delegate. Handlers receive a
        ''' T_Shz10PerFhyo4_1KaniRowChangeEvent, so they can read the typed row without casting.
        ''' </summary>
        Public Event T_Shz10PerFhyo4_1KaniRowChanging As T_Shz10PerFhyo4_1KaniRowChangeEventHandler
        
        Public Event T_Shz10PerFhyo4_1KaniRowChanged As T_Shz10PerFhyo4_1KaniRowChangeEventHandler
        
        Public Event T_Shz10PerFhyo4_1KaniRowDeleting As T_Shz10PerFhyo4_1KaniRowChangeEventHandler
        
        Public Event T_Shz10PerFhyo4_1KaniRowDeleted As T_Shz10PerFhyo4_1KaniRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that the caller has already built. Rows.Add rejects a row that already
        ''' belongs to a table, so this call cannot move a row between tables. A row that breaks an
        ''' enforced constraint also makes the call throw.
        ''' </summary>
        Public Overloads Sub AddT_Shz10PerFhyo4_1KaniRow(ByVal row As T_Shz10PerFhyo4_1KaniRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The base DataTable.Clone builds the copy through CreateInstance, so the result is this
        ''' typed class and the CType holds. It copies the structure but no rows. InitVars on the
        ''' copy then lets the copy set up its own state against its own columns, so nothing in the
        ''' copy goes on referring to this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz10PerFhyo4_1KaniDataTable = CType(MyBase.Clone,T_Shz10PerFhyo4_1KaniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy call this to get a new instance of the right class. The public
        ''' constructor is used, so the new instance also gets its TableName and runs InitClass
        ''' before the base class copies structure into it.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz10PerFhyo4_1KaniDataTable()
        End Function
    End Class
    
    ''' <summary>
    ''' Event data for the four typed row events. The row and the action are fixed when the object
    ''' is constructed and can only be read afterwards.
    ''' </summary>
    Public Class T_Shz10PerFhyo4_1KaniRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_Shz10PerFhyo4_1KaniRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action exactly as passed. A Nothing row is kept as is and
        ''' returned by the Row property.
        ''' </summary>
        Public Sub New(ByVal row As T_Shz10PerFhyo4_1KaniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As T_Shz10PerFhyo4_1KaniRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction tells a handler what happened to the row, such as Add, Change or
        ''' Delete, so one handler can serve several of the events.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
