Option Strict Off
Option Explicit On

'''<summary>
'''Shz10PerKazeiUriageData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz10PerKazeiUriageData
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName. Code that must identify this
    ''' typed data set can compare against this one constant instead of repeating the literal, so
    ''' the two values must be changed together.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz10PerKazeiUriageData"
    
    ''' <summary>
    ''' Cached typed reference to the single table of this data set. InitClass creates it, and
    ''' InitVars reads it again by name after Clone or after a table or relation is removed, so it
    ''' becomes Nothing once no table named T_Shz10PerKazeiUriage remains in Tables.
    ''' </summary>
    Private tableT_Shz10PerKazeiUriage As T_Shz10PerKazeiUriageDataTable
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit so the setup runs as one initialization
    ''' batch. It then attaches SchemaChanged to both the Tables and the Relations collections. The
    ''' handler is attached after InitClass, so the Add performed there never reaches it. From then
    ''' on, any removal from either collection makes the cached table field be read again.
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
    ''' Returns the cached field instead of searching Tables on each call. Callers should expect
    ''' Nothing after the table has been removed from this data set, because SchemaChanged then
    ''' resets the field through InitVars.
    ''' </summary>
    Public ReadOnly Property T_Shz10PerKazeiUriage() As T_Shz10PerKazeiUriageDataTable
        Get
            Return Me.tableT_Shz10PerKazeiUriage
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the schema through InitClass inside BeginInit and EndInit when the base DataSet
    ''' asks the derived class to initialize itself. Unlike the public constructor, it does not hook
    ''' SchemaChanged. An instance set up only through this path therefore does not refresh its
    ''' cached table field when a table or relation is later removed.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies structure only, never rows. The cast relies on the base producing
        ' an instance of this same typed class, and it would throw InvalidCastException if a plain
        ' DataSet came back.
        Dim cln As Shz10PerKazeiUriageData = CType(MyBase.Clone,Shz10PerKazeiUriageData)
        ' The clone's cached table and column fields must be pointed at the clone's own Tables
        ' collection. Without this call, the typed properties of the clone would not reflect the
        ' clone's own table.
        cln.InitVars
        ' Copied explicitly so that the clone includes or omits schema in serialization exactly as
        ' the source instance does.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Shortcut used by Clone and by SchemaChanged. It passes True, so every cached column field of
    ''' the table is refreshed along with the table reference.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Refreshes the cached table reference. With initTable True it also has the table refresh its
    ''' own column references, and with False only the table reference changes.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by its exact name, which the parameterless table constructor assigns.
        ' The DataTableCollection indexer yields Nothing for a name it cannot find, so after
        ' removal the field becomes Nothing. If a table of that name exists but is not of the
        ' typed class, the CType throws InvalidCastException.
        Me.tableT_Shz10PerKazeiUriage = CType(MyBase.Tables("T_Shz10PerKazeiUriage"),T_Shz10PerKazeiUriageDataTable)
        If (initTable = true) Then
            ' This guard is needed because the lookup above can yield Nothing, and calling
            ' InitVars on Nothing would raise NullReferenceException.
            If (Not (Me.tableT_Shz10PerKazeiUriage) Is Nothing) Then
                Me.tableT_Shz10PerKazeiUriage.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the fixed schema of the data set: its name, an empty prefix, constraint enforcement,
    ''' schema serialization mode, the one typed table and case sensitivity. Both the constructor
    ''' and InitializeDerivedDataSet call it inside BeginInit and EndInit.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "Shz10PerKazeiUriageData"
        Me.Prefix = ""
        ' With constraints enforced, adding or editing a row that breaks any constraint defined on
        ' the table raises ConstraintException immediately instead of being checked later.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized output carry the full schema together with the data, so a
        ' reader can rebuild the table and its columns.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The parameterless table constructor names the table T_Shz10PerKazeiUriage, the same key
        ' InitVars uses to find it again.
        Me.tableT_Shz10PerKazeiUriage = New T_Shz10PerKazeiUriageDataTable()
        ' Adding the table attaches it to this data set. The constructor has not yet attached
        ' SchemaChanged at this point, and that handler ignores Add actions anyway.
        MyBase.Tables.Add(Me.tableT_Shz10PerKazeiUriage)
        ' Set after the table is added. A table that has not set its own CaseSensitive follows the
        ' data set's value, so string comparisons, sorting and filtering in this table become
        ' case-sensitive.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Reacts only to Remove actions; Add and Refresh notifications are ignored. Because the
    ''' handler is also attached to Relations, removing a relation triggers a full InitVars as well,
    ''' which simply reads the same references again while the table is still present.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' Refreshes both the table and its columns, so that after the table is removed the
            ' T_Shz10PerKazeiUriage property returns Nothing rather than a detached table.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Signature shared by the four typed row events declared on the table class. Its argument
    ''' carries the typed row together with the DataRowAction.
    ''' </summary>
    Public Delegate Sub T_Shz10PerKazeiUriageRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz10PerKazeiUriageRowChangeEvent)
    
    Partial Public Class T_Shz10PerKazeiUriageDataTable
        ''' <summary>
        ''' Each column field below caches one DataColumn of the table and is read again by exact
        ''' name in InitVars. Amount groups 1 to 3 each have D, E and F variants, each paired with a
        ''' Kbn column. Groups 4, 5, 7 and 8 have D, E and F but a Kbn only for F. Groups 6, 9 and
        ''' 10 have D, E and F without any Kbn. Groups 11 to 13 have Kariuke, Zeikomi and Kingaku
        ''' columns.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1DKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1E As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1EKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2DKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2E As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2EKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3DKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3E As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3EKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageShotokuName As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku4 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku4D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku4E As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku4F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku4FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku5 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku5D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku5E As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku5F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku5FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku6 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku6D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku6E As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku6F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku7 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku7D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku7E As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku7F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku7FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku8 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku8D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku8E As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku8F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku8FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku9 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku9D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku9E As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku9F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku10 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku10D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku10E As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku10F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKariuke11 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageZeikomi11 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku11 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKariuke12 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageZeikomi12 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku12 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKariuke13 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageZeikomi13 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku13 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The last three fields cache RowVersion, LastUpdateUserID and LastUpdateTime. InitVars
        ''' resolves them by name like the amount columns.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the fixed table name before initialization begins. That name is the key the owning
        ''' data set's InitVars looks up, so changing it here breaks that lookup. BeginInit and
        ''' EndInit bracket the column setup done by InitClass.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz10PerKazeiUriage"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Creates an empty typed table that takes an existing table's settings, not its columns or
        ''' rows. The source table must belong to a data set, because table.DataSet is dereferenced
        ''' without a check and a table outside any data set raises NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its data set's value. Otherwise the new table leaves them unset and keeps
            ' inheriting from whichever data set it joins. For example, a source table with
            ' CaseSensitive False in a data set set to True gives the new table an explicit False.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, which is the culture name. Two separate
            ' CultureInfo objects for the same culture therefore count as equal and are not
            ' copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespaces are compared as plain strings. Equal text means the new table keeps
            ' inheriting the data set's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Unlike the three settings above, Prefix and MinimumCapacity are copied
            ' unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each Column property returns its cached field as it stands. The field is Nothing if
        ''' InitVars ran while the table had no column of that name, so code indexing rows with
        ''' these properties must allow for that after a schema change.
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
        
        Public ReadOnly Property KazeiUriageKingaku1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku1D
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku1DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku1DKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku1E
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku1EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku1EKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku1F
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku1FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku1FKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku2
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku2D
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku2DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku2DKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku2EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku2E
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku2EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku2EKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku2FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku2F
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku2FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku2FKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3D
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku3DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3DKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku3EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3E
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku3EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3EKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku3FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3F
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku3FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3FKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageShotokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageShotokuName
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku4
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku4D
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku4EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku4E
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku4FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku4F
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku4FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku4FKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku5
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku5DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku5D
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku5EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku5E
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku5FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku5F
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku5FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku5FKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku6
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku6DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku6D
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku6EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku6E
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku6FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku6F
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku7
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku7DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku7D
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku7EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku7E
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku7FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku7F
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku7FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku7FKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku8
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku8D
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku8EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku8E
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku8FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku8F
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku8FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku8FKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku9
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku9D
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku9EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku9E
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku9FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku9F
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku10
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku10D
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku10EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku10E
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku10FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku10F
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKariuke11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKariuke11
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageZeikomi11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageZeikomi11
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku11
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKariuke12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKariuke12
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageZeikomi12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageZeikomi12
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku12
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKariuke13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKariuke13
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageZeikomi13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageZeikomi13
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageKingaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku13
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
        ''' Same value as Rows.Count, offered directly on the typed table. Rows marked Deleted but
        ''' not yet accepted are still counted, because they remain in Rows until AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed positional access over Rows. The DataRowCollection throws IndexOutOfRangeException
        ''' for an index outside 0 to Count minus 1, and the CType relies on every stored row being
        ''' a T_Shz10PerKazeiUriageRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz10PerKazeiUriageRow
            Get
                Return CType(Me.Rows(index),T_Shz10PerKazeiUriageRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each of the four events is declared with the typed delegate. A handler therefore
        ''' receives a T_Shz10PerKazeiUriageRowChangeEvent that already holds the typed row and its
        ''' action, with no cast needed.
        ''' </summary>
        Public Event T_Shz10PerKazeiUriageRowChanging As T_Shz10PerKazeiUriageRowChangeEventHandler
        
        Public Event T_Shz10PerKazeiUriageRowChanged As T_Shz10PerKazeiUriageRowChangeEventHandler
        
        Public Event T_Shz10PerKazeiUriageRowDeleting As T_Shz10PerKazeiUriageRowChangeEventHandler
        
        Public Event T_Shz10PerKazeiUriageRowDeleted As T_Shz10PerKazeiUriageRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row to this table. DataRowCollection.Add throws ArgumentException if the row
        ''' already belongs to this table or another one. Because the data set enforces constraints,
        ''' it also throws ConstraintException when the row breaks a constraint.
        ''' </summary>
        Public Overloads Sub AddT_Shz10PerKazeiUriageRow(ByVal row As T_Shz10PerKazeiUriageRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the data set's Clone. The base copies the structure without
        ''' rows, creating the new instance through CreateInstance so the cast holds. InitVars then
        ''' binds the clone's column fields to its own columns rather than this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz10PerKazeiUriageDataTable = CType(MyBase.Clone,T_Shz10PerKazeiUriageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this to create the empty instance when cloning or copying,
        ''' which is why the cast in Clone succeeds. Returning a plain DataTable here would make
        ''' that cast throw.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz10PerKazeiUriageDataTable()
        End Function
        
        ''' <summary>
        ''' Reads every column field again by its exact column name. The DataColumnCollection
        ''' indexer returns Nothing for a missing name rather than throwing, so a removed column
        ''' leaves its field Nothing instead of failing here. A renamed column must have its string
        ''' changed in this list too.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKazeiUriageKingaku1 = MyBase.Columns("KazeiUriageKingaku1")
            Me.columnKazeiUriageKingaku1D = MyBase.Columns("KazeiUriageKingaku1D")
            Me.columnKazeiUriageKingaku1DKbn = MyBase.Columns("KazeiUriageKingaku1DKbn")
            Me.columnKazeiUriageKingaku1E = MyBase.Columns("KazeiUriageKingaku1E")
            Me.columnKazeiUriageKingaku1EKbn = MyBase.Columns("KazeiUriageKingaku1EKbn")
            Me.columnKazeiUriageKingaku1F = MyBase.Columns("KazeiUriageKingaku1F")
            Me.columnKazeiUriageKingaku1FKbn = MyBase.Columns("KazeiUriageKingaku1FKbn")
            Me.columnKazeiUriageKingaku2 = MyBase.Columns("KazeiUriageKingaku2")
            Me.columnKazeiUriageKingaku2D = MyBase.Columns("KazeiUriageKingaku2D")
            Me.columnKazeiUriageKingaku2DKbn = MyBase.Columns("KazeiUriageKingaku2DKbn")
            Me.columnKazeiUriageKingaku2E = MyBase.Columns("KazeiUriageKingaku2E")
            Me.columnKazeiUriageKingaku2EKbn = MyBase.Columns("KazeiUriageKingaku2EKbn")
            Me.columnKazeiUriageKingaku2F = MyBase.Columns("KazeiUriageKingaku2F")
            Me.columnKazeiUriageKingaku2FKbn = MyBase.Columns("KazeiUriageKingaku2FKbn")
            Me.columnKazeiUriageKingaku3 = MyBase.Columns("KazeiUriageKingaku3")
            Me.columnKazeiUriageKingaku3D = MyBase.Columns("KazeiUriageKingaku3D")
            Me.columnKazeiUriageKingaku3DKbn = MyBase.Columns("KazeiUriageKingaku3DKbn")
            Me.columnKazeiUriageKingaku3E = MyBase.Columns("KazeiUriageKingaku3E")
            Me.columnKazeiUriageKingaku3EKbn = MyBase.Columns("KazeiUriageKingaku3EKbn")
            Me.columnKazeiUriageKingaku3F = MyBase.Columns("KazeiUriageKingaku3F")
            Me.columnKazeiUriageKingaku3FKbn = MyBase.Columns("KazeiUriageKingaku3FKbn")
            Me.columnKazeiUriageShotokuName = MyBase.Columns("KazeiUriageShotokuName")
            Me.columnKazeiUriageKingaku4 = MyBase.Columns("KazeiUriageKingaku4")
            Me.columnKazeiUriageKingaku4D = MyBase.Columns("KazeiUriageKingaku4D")
            Me.columnKazeiUriageKingaku4E = MyBase.Columns("KazeiUriageKingaku4E")
            Me.columnKazeiUriageKingaku4F = MyBase.Columns("KazeiUriageKingaku4F")
            Me.columnKazeiUriageKingaku4FKbn = MyBase.Columns("KazeiUriageKingaku4FKbn")
            Me.columnKazeiUriageKingaku5 = MyBase.Columns("KazeiUriageKingaku5")
            Me.columnKazeiUriageKingaku5D = MyBase.Columns("KazeiUriageKingaku5D")
            Me.columnKazeiUriageKingaku5E = MyBase.Columns("KazeiUriageKingaku5E")
            Me.columnKazeiUriageKingaku5F = MyBase.Columns("KazeiUriageKingaku5F")
            Me.columnKazeiUriageKingaku5FKbn = MyBase.Columns("KazeiUriageKingaku5FKbn")
            Me.columnKazeiUriageKingaku6 = MyBase.Columns("KazeiUriageKingaku6")
            Me.columnKazeiUriageKingaku6D = MyBase.Columns("KazeiUriageKingaku6D")
            Me.columnKazeiUriageKingaku6E = MyBase.Columns("KazeiUriageKingaku6E")
            Me.columnKazeiUriageKingaku6F = MyBase.Columns("KazeiUriageKingaku6F")
            Me.columnKazeiUriageKingaku7 = MyBase.Columns("KazeiUriageKingaku7")
            Me.columnKazeiUriageKingaku7D = MyBase.Columns("KazeiUriageKingaku7D")
            Me.columnKazeiUriageKingaku7E = MyBase.Columns("KazeiUriageKingaku7E")
            Me.columnKazeiUriageKingaku7F = MyBase.Columns("KazeiUriageKingaku7F")
            Me.columnKazeiUriageKingaku7FKbn = MyBase.Columns("KazeiUriageKingaku7FKbn")
            Me.columnKazeiUriageKingaku8 = MyBase.Columns("KazeiUriageKingaku8")
            Me.columnKazeiUriageKingaku8D = MyBase.Columns("KazeiUriageKingaku8D")
            Me.columnKazeiUriageKingaku8E = MyBase.Columns("KazeiUriageKingaku8E")
            Me.columnKazeiUriageKingaku8F = MyBase.Columns("KazeiUriageKingaku8F")
            Me.columnKazeiUriageKingaku8FKbn = MyBase.Columns("KazeiUriageKingaku8FKbn")
            Me.columnKazeiUriageKingaku9 = MyBase.Columns("KazeiUriageKingaku9")
            Me.columnKazeiUriageKingaku9D = MyBase.Columns("KazeiUriageKingaku9D")
            Me.columnKazeiUriageKingaku9E = MyBase.Columns("KazeiUriageKingaku9E")
            Me.columnKazeiUriageKingaku9F = MyBase.Columns("KazeiUriageKingaku9F")
            Me.columnKazeiUriageKingaku10 = MyBase.Columns("KazeiUriageKingaku10")
            Me.columnKazeiUriageKingaku10D = MyBase.Columns("KazeiUriageKingaku10D")
            Me.columnKazeiUriageKingaku10E = MyBase.Columns("KazeiUriageKingaku10E")
            Me.columnKazeiUriageKingaku10F = MyBase.Columns("KazeiUriageKingaku10F")
            Me.columnKazeiUriageKariuke11 = MyBase.Columns("KazeiUriageKariuke11")
            Me.columnKazeiUriageZeikomi11 = MyBase.Columns("KazeiUriageZeikomi11")
            Me.columnKazeiUriageKingaku11 = MyBase.Columns("KazeiUriageKingaku11")
            Me.columnKazeiUriageKariuke12 = MyBase.Columns("KazeiUriageKariuke12")
            Me.columnKazeiUriageZeikomi12 = MyBase.Columns("KazeiUriageZeikomi12")
            Me.columnKazeiUriageKingaku12 = MyBase.Columns("KazeiUriageKingaku12")
            Me.columnKazeiUriageKariuke13 = MyBase.Columns("KazeiUriageKariuke13")
            Me.columnKazeiUriageZeikomi13 = MyBase.Columns("KazeiUriageZeikomi13")
            Me.columnKazeiUriageKingaku13 = MyBase.Columns("KazeiUriageKingaku13")
            ' RowVersion, LastUpdateUserID and LastUpdateTime are looked up the same way as the
            ' amount columns, and any one absent from Columns leaves its field Nothing.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
    End Class
    
    Partial Public Class T_Shz10PerKazeiUriageRow
        ''' <summary>
        ''' Stores DBNull through the row indexer. For a column whose AllowDBNull is False, this
        ''' raises NoNullAllowedException. On an Unchanged row the write moves the row state to
        ''' Modified.
        ''' </summary>
        Public Sub SetKazeiUriageKingaku3Null()
            ' The column is taken from the owning typed table's property. The row therefore
            ' depends on that table's column fields having been filled, and a Nothing column here
            ' would make the indexer throw.
            Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears amount 4 in the same way. The change is recorded in the row's current version,
        ''' and the original value is kept until AcceptChanges.
        ''' </summary>
        Public Sub SetKazeiUriageKingaku4Null()
            Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears amount 5 to DBNull. The same AllowDBNull rule applies as for the other setters.
        ''' </summary>
        Public Sub SetKazeiUriageKingaku5Null()
            Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears amount 6 to DBNull through the owning table's column reference.
        ''' </summary>
        Public Sub SetKazeiUriageKingaku6Null()
            Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku6Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears amount 9 to DBNull. The write raises the table's normal column and row change
        ''' notifications like any other assignment.
        ''' </summary>
        Public Sub SetKazeiUriageKingaku9Null()
            Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull returns True when the stored value is DBNull. This includes a value just cleared
        ''' with SetKazeiUriageKingaku10Null, so the pair can be used to test and reset the same
        ''' column.
        ''' </summary>
        Public Function IsKazeiUriageKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10Column)
        End Function
        
        ''' <summary>
        ''' Clears amount 10. Afterwards IsKazeiUriageKingaku10Null reports True until another value
        ''' is written.
        ''' </summary>
        Public Sub SetKazeiUriageKingaku10Null()
            Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether amount 11 currently holds DBNull. It reads the same column that
        ''' SetKazeiUriageKingaku11Null writes.
        ''' </summary>
        Public Function IsKazeiUriageKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku11Column)
        End Function
        
        ''' <summary>
        ''' Clears amount 11. Afterwards IsKazeiUriageKingaku11Null reports True.
        ''' </summary>
        Public Sub SetKazeiUriageKingaku11Null()
            Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku11Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears amount 12 to DBNull through the owning table's column reference.
        ''' </summary>
        Public Sub SetKazeiUriageKingaku12Null()
            Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku12Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether amount 13 currently holds DBNull. It reads the same column that
        ''' SetKazeiUriageKingaku13Null writes.
        ''' </summary>
        Public Function IsKazeiUriageKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku13Column)
        End Function
        
        ''' <summary>
        ''' Clears amount 13. Afterwards IsKazeiUriageKingaku13Null reports True until the column is
        ''' assigned again.
        ''' </summary>
        Public Sub SetKazeiUriageKingaku13Null()
            Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku13Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event argument that pairs a typed row with the DataRowAction describing the change. Both
    ''' values are fixed at construction and exposed read-only, so handlers cannot alter what other
    ''' handlers see.
    ''' </summary>
    Public Class T_Shz10PerKazeiUriageRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_Shz10PerKazeiUriageRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments as given without any checks, so a Nothing row is passed on
        ''' unchanged to handlers.
        ''' </summary>
        Public Sub New(ByVal row As T_Shz10PerKazeiUriageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the typed row that the event concerns, exactly as it was passed to the
        ''' constructor.
        ''' </summary>
        Public ReadOnly Property Row() As T_Shz10PerKazeiUriageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction given at construction, for example Add or Delete, so one
        ''' handler can tell the kinds of change apart.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
