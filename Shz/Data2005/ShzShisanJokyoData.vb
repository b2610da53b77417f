' Holds one in-memory table whose rows are keyed by the combination JimushoID, NaibuID and Renban,
' inside a DataSet subclass that adds typed table, row and event classes. The parameterless path
' builds the schema in InitClass. The deserialization and XML-reading paths instead rebuild the
' schema from an incoming one and then call InitVars to rebind the cached table and column fields.
' Every typed row accessor reads through those cached column fields, so any path that replaces the
' table must finish with InitVars before rows are used. Row changes raised by the base DataTable
' are forwarded as typed events that carry the row and its DataRowAction.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' Serializable together with the protected serialization constructor lets the set round-trip
''' through binary serialization. DebuggerStepThrough makes the debugger step over this class's
''' code.
''' </summary>
<Serializable(), _
 System.ComponentModel.ToolboxItem(True), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class ShzShisanJokyoData
    Inherits DataSet

    ''' <summary>
    ''' InitClass uses this as the DataSetName; the deserialization and XML paths overwrite it with
    ''' the name carried by the incoming schema.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzShisanJokyoData"

    ''' <summary>
    ''' Builds a fresh set. InitClass creates and adds the single table, then the handler is
    ''' attached so that later removals refresh the cached fields.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
        ' The same delegate instance is attached to both collections, so SchemaChanged runs
        ' whether a table or a relation changes.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' When the serialized data has an "XmlSchema" entry, that schema decides the layout instead of
    ''' InitClass, and GetSerializationData then loads the rows into it.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not schema Is Nothing Then
            ' A scratch DataSet parses the schema first, so the typed table can be created from
            ' its table settings before the columns are merged in.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(schema)))
            ' The typed constructor that takes a DataTable copies only table-level settings, not
            ' columns. The Merge below adds the columns, because MissingSchemaAction.Add fills in
            ' schema the target lacks.
            If Not ds.Tables("T_ShzShisanJokyo") Is Nothing Then Tables.Add(New T_ShzShisanJokyoDataTable(ds.Tables("T_ShzShisanJokyo")))
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and a scratch set that holds only schema, this merge
            ' brings in structure and no rows.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must run after Merge. Before the merge the typed table has no columns, so
            ' every column field would be cached as Nothing.
            Me.InitVars()
        Else
            ' With no schema in the stream, the default layout is built exactly as the
            ' parameterless constructor builds it.
            InitClass()
        End If
        ' Runs after the schema step, so the serialized rows land in the typed table that is now
        ' in place.
        Me.GetSerializationData(info, context)
        ' The handler is attached last, so the Tables.Add calls made while rebuilding do not reach
        ' SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

#Region " T_ShzShisanJokyo �v���p�e�B "
    '�p�էH��t�l�����e�[�u��
    <Browsable(False), DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property T_ShzShisanJokyo() As T_ShzShisanJokyoDataTable
        Get
            ' Returns the cached field rather than looking the table up by name. After the table
            ' is removed, SchemaChanged leaves this Nothing; after a reload, it is whatever table
            ' InitVars found.
            Return Me.tableT_ShzShisanJokyo
        End Get
    End Property
#End Region 'T_ShzShisanJokyo �v���p�e�B

    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this class. InitVars then binds that
    ''' instance's table and column fields to the table actually in its Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ShzShisanJokyoData = CType(MyBase.Clone, ShzShisanJokyoData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps design-time code serialization from writing out the Tables collection;
    ''' the table is reached through the typed property instead.
    ''' </summary>
    Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables: the Relations collection is not written out, and this set defines no
    ''' relations.
    ''' </summary>
    Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reads the XML into a scratch DataSet, then rebuilds this set from it in the same order as
    ''' the deserialization constructor: typed table, settings, Merge, then InitVars.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Xml.XmlReader)
        ' Reset drops the table added by InitClass. Without it, adding a second table with the
        ' same name would raise a duplicate-name error. The removal also passes through
        ' SchemaChanged, which sets the field to Nothing.
        Me.Reset()
        Dim ds As New DataSet
        ' ReadXml uses an inline schema when one is present and otherwise infers one from the
        ' data. The columns merged below are therefore whatever the XML defines, not necessarily
        ' the types in InitClass.
        ds.ReadXml(reader)
        ' If the XML has no table by this name, no typed table is added. Merge then brings in the
        ' XML's tables as plain DataTables, and InitVars leaves the field Nothing.
        If Not ds.Tables("T_ShzShisanJokyo") Is Nothing Then
            Tables.Add(New T_ShzShisanJokyoDataTable(ds.Tables("T_ShzShisanJokyo")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        Me.InitVars()
    End Sub

    ''' <summary>
    ''' Writes the current schema into a memory stream and parses it back as an XmlSchema object.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As Xml.Schema.XmlSchema
        Dim stream As IO.MemoryStream = New IO.MemoryStream
        WriteXmlSchema(New Xml.XmlTextWriter(stream, Nothing))
        ' After writing, the stream sits at its end. Rewinding is required, or the reader would
        ' start past the schema and read nothing.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Rebinds the set's table field by name and, when that table exists, its column fields. Each
    ''' path that replaces or clones the table calls this afterwards.
    ''' </summary>
    Friend Sub InitVars()
        ' A missing name gives Nothing, and CType of Nothing stays Nothing, so a removed table
        ' simply clears the field. A table stored under this name must be the typed class for the
        ' cast to succeed.
        Me.tableT_ShzShisanJokyo = CType(Me.Tables("T_ShzShisanJokyo"), T_ShzShisanJokyoDataTable)
        If Not (Me.tableT_ShzShisanJokyo Is Nothing) Then Me.tableT_ShzShisanJokyo.InitVars()
    End Sub

    ''' <summary>
    ''' Sets the default schema: a fixed en-US culture, case-insensitive comparison, constraints
    ''' enforced, and one empty typed table.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = ShzShisanJokyoData.TypeDataSetId
        Me.Prefix = ""
        ' A fixed culture makes string comparison and sorting in the set independent of the
        ' machine's current culture.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        ' With EnforceConstraints True, the primary key and the non-null key columns set up in the
        ' table's InitClass are checked on every add and change.
        Me.EnforceConstraints = True

        'DataTable�����f
        Me.tableT_ShzShisanJokyo = New T_ShzShisanJokyoDataTable()
        ' This Add raises Tables.CollectionChanged, but the handler is not attached until
        ' InitClass has returned.
        Me.Tables.Add(Me.tableT_ShzShisanJokyo)
    End Sub

    ''' <summary>
    ''' This is the designer hook that matches the T_ShzShisanJokyo property. Returning False keeps
    ''' that property out of design-time serialization.
    ''' </summary>
    Private Function ShouldSerializeT_ShzShisanJokyo() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals need handling, so that a removed table stops being reachable through the
    ''' cached field. The paths that add tables call InitVars themselves.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
        If e.Action = System.ComponentModel.CollectionChangeAction.Remove Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' The four typed row events share this signature; the argument pairs the typed row with its
    ''' DataRowAction.
    ''' </summary>
    Public Delegate Sub T_ShzShisanJokyoRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzShisanJokyoRowChangeEvent)

#Region " T_ShzShisanJokyoDataTable "
    ''' <summary>
    ''' A typed table with eleven columns. When it is built by InitClass, their order is the order
    ''' that AddT_ShzShisanJokyoRow's value array relies on.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class T_ShzShisanJokyoDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        'colmun�ϐ���`
        Private columnJimushoID As DataColumn
        ''' <summary>
        ''' Together with JimushoID and Renban, this column forms the three-part primary key created
        ''' in InitClass.
        ''' </summary>
        Private columnNaibuID As DataColumn
        Private columnRenban As DataColumn
        Private columnShisanShurui As DataColumn
        Private columnShutokuDate As DataColumn
        Private columnShutokuKakaku As DataColumn
        Private columnTorihikisakiName As DataColumn
        Private columnTorihikisakiAddress As DataColumn
        ''' <summary>
        ''' Byte-array column; its row getter casts the stored value straight to Byte() with no
        ''' helper function.
        ''' </summary>
        Private columnRowVersion As DataColumn
        Private columnLastUpdateUserID As DataColumn
        Private columnLastUpdateTime As DataColumn

        ''' <summary>
        ''' Builds the default layout: names the table and creates its columns and key. The set's
        ''' InitClass and CreateInstance both use it.
        ''' </summary>
        Friend Sub New()
            MyBase.New("T_ShzShisanJokyo")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from a schema-only table and adds no columns. The caller
        ''' must merge the schema in and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' source set's values; otherwise the table keeps following the set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            ' Copies the source table's initial row capacity; this sets space in advance and does
            ' not limit how many rows may be added.
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Counts every entry in Rows, which includes rows marked Deleted but not yet accepted.
        ''' </summary>
        <Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

#Region " Column �v���p�e�B "
        '�n��R�[�h
        Friend ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        '��������ID
        Friend ReadOnly Property NaibuIDColumn() As DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        '�A��
        Friend ReadOnly Property RenbanColumn() As DataColumn
            Get
                Return Me.columnRenban
            End Get
        End Property

        '���Y���
        Friend ReadOnly Property ShisanShuruiColumn() As DataColumn
            Get
                Return Me.columnShisanShurui
            End Get
        End Property

        '�擾��
        Friend ReadOnly Property ShutokuDateColumn() As DataColumn
            Get
                Return Me.columnShutokuDate
            End Get
        End Property

        '�擾���i
        Friend ReadOnly Property ShutokuKakakuColumn() As DataColumn
            Get
                Return Me.columnShutokuKakaku
            End Get
        End Property

        '�������
        Friend ReadOnly Property TorihikisakiNameColumn() As DataColumn
            Get
                Return Me.columnTorihikisakiName
            End Get
        End Property

        '�����Z��
        Friend ReadOnly Property TorihikisakiAddressColumn() As DataColumn
            Get
                Return Me.columnTorihikisakiAddress
            End Get
        End Property

        '�s�o�[�W����
        Friend ReadOnly Property RowVersionColumn() As DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        '�ŏI�X�V���[�U�[ID
        Friend ReadOnly Property LastUpdateUserIDColumn() As DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        '�ŏI�X�V�N����
        Friend ReadOnly Property LastUpdateTimeColumn() As DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
#End Region 'Column �v���p�e�B

        ''' <summary>
        ''' Casts the row at that position. An index outside 0 to Count - 1 makes the Rows
        ''' collection raise an exception.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzShisanJokyoRow
            Get
                Return CType(Me.Rows(index), T_ShzShisanJokyoRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the base RowChanged event, for adds, edits and commits alike; the
        ''' argument's Action tells them apart.
        ''' </summary>
        Public Event T_ShzShisanJokyoRowChanged As T_ShzShisanJokyoRowChangeEventHandler

        Public Event T_ShzShisanJokyoRowChanging As T_ShzShisanJokyoRowChangeEventHandler

        Public Event T_ShzShisanJokyoRowDeleted As T_ShzShisanJokyoRowChangeEventHandler

        Public Event T_ShzShisanJokyoRowDeleting As T_ShzShisanJokyoRowChangeEventHandler

        ''' <summary>
        ''' Adds a row that was created by this table. The key and non-null rules are checked when
        ''' the row is added.
        ''' </summary>
        Public Overloads Sub AddT_ShzShisanJokyoRow(ByVal row As T_ShzShisanJokyoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates a typed row, fills all eleven values at once and adds it, returning the row so
        ''' the caller can keep a reference.
        ''' </summary>
        Public Overloads Function AddT_ShzShisanJokyoRow( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            ByVal Renban As Integer, _
            ByVal ShisanShurui As String, _
            ByVal ShutokuDate As Date, _
            ByVal ShutokuKakaku As Decimal, _
            ByVal TorihikisakiName As String, _
            ByVal TorihikisakiAddress As String, _
            ByVal RowVersion As Byte(), _
            ByVal LastUpdateUserID As String, _
            ByVal LastUpdateTime As Date _
        ) As T_ShzShisanJokyoRow
            Dim rowT_ShzShisanJokyoRow As T_ShzShisanJokyoRow = CType(Me.NewRow, T_ShzShisanJokyoRow)
            ' ItemArray assigns by position, so this list must follow InitClass's column order.
            ' For example, "A01", 5, 1 sets JimushoID to "A01", NaibuID to 5 and Renban to 1.
            rowT_ShzShisanJokyoRow.ItemArray = New Object() {JimushoID, NaibuID, Renban, ShisanShurui, ShutokuDate, ShutokuKakaku, TorihikisakiName, TorihikisakiAddress, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Rows.Add enforces the primary key: adding "A01", 5, 1 a second time raises a
            ' ConstraintException and leaves the first row in place.
            Me.Rows.Add(rowT_ShzShisanJokyoRow)
            Return rowT_ShzShisanJokyoRow
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key, whose column order is JimushoID, NaibuID, Renban, so
        ''' the values are passed in that order. When no row matches, the result is Nothing.
        ''' </summary>
        Public Function FindByJimushoIDNaibuIDRenban(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal Renban As Integer) As T_ShzShisanJokyoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, Renban}), T_ShzShisanJokyoRow)
        End Function

        ''' <summary>
        ''' Lets For Each run over the table. Items are the rows, deleted ones included, and come
        ''' out typed as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base clone creates the new table through CreateInstance, so the cast succeeds.
        ''' InitVars then binds the copy's column fields to the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As T_ShzShisanJokyoDataTable = CType(MyBase.Clone, T_ShzShisanJokyoDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returning the typed class means tables produced by Clone and Copy can be cast back to
        ''' it.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New T_ShzShisanJokyoDataTable
        End Function

        ''' <summary>
        ''' Looks up each column by name. A name that is missing from Columns leaves its field
        ''' Nothing, and the row properties for that column then cannot resolve a column name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = Me.Columns("JimushoID")
            Me.columnNaibuID = Me.Columns("NaibuID")
            Me.columnRenban = Me.Columns("Renban")
            Me.columnShisanShurui = Me.Columns("ShisanShurui")
            Me.columnShutokuDate = Me.Columns("ShutokuDate")
            Me.columnShutokuKakaku = Me.Columns("ShutokuKakaku")
            Me.columnTorihikisakiName = Me.Columns("TorihikisakiName")
            Me.columnTorihikisakiAddress = Me.Columns("TorihikisakiAddress")
            Me.columnRowVersion = Me.Columns("RowVersion")
            Me.columnLastUpdateUserID = Me.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = Me.Columns("LastUpdateTime")
        End Sub

        ''' <summary>
        ''' Creates the eleven columns in order, then adds the key and the null rules.
        ''' </summary>
        Private Sub InitClass()
            '�n��R�[�h
            Me.columnJimushoID = New DataColumn("JimushoID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJimushoID)
            '��������ID
            Me.columnNaibuID = New DataColumn("NaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNaibuID)
            '�A��
            Me.columnRenban = New DataColumn("Renban", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRenban)
            '���Y���
            Me.columnShisanShurui = New DataColumn("ShisanShurui", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShisanShurui)
            '�擾��
            Me.columnShutokuDate = New DataColumn("ShutokuDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShutokuDate)
            '�擾���i
            Me.columnShutokuKakaku = New DataColumn("ShutokuKakaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShutokuKakaku)
            '�������
            Me.columnTorihikisakiName = New DataColumn("TorihikisakiName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTorihikisakiName)
            '�����Z��
            Me.columnTorihikisakiAddress = New DataColumn("TorihikisakiAddress", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTorihikisakiAddress)
            '�s�o�[�W����
            Me.columnRowVersion = New DataColumn("RowVersion", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRowVersion)
            '�ŏI�X�V���[�U�[ID
            Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLastUpdateUserID)
            '�ŏI�X�V�N����
            Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLastUpdateTime)

            ' The final True makes this unique constraint the primary key over JimushoID, NaibuID
            ' and Renban. Find depends on it, and it rejects a second row with the same three
            ' values.
            Me.Constraints.Add(New UniqueConstraint("ShzShisanJokyoDataKey1", New DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnRenban}, True))

            '�X�L�[�}����K�v
            Me.columnJimushoID.AllowDBNull = False
            ' Like JimushoID just above, NaibuID and Renban reject DBNull. The other eight columns
            ' accept it, which is why only those eight have Is…Null and Set…Null members in the
            ' row class.
            Me.columnNaibuID.AllowDBNull = False
            Me.columnRenban.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with this table's columns. It is not in Rows until it is
        ''' passed to AddT_ShzShisanJokyoRow.
        ''' </summary>
        Public Function NewT_ShzShisanJokyoRow() As T_ShzShisanJokyoRow
            Return CType(Me.NewRow, T_ShzShisanJokyoRow)
        End Function

        ''' <summary>
        ''' NewRow creates rows through this override, which is why every row made by the table can
        ''' be cast to T_ShzShisanJokyoRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New T_ShzShisanJokyoRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(T_ShzShisanJokyoRow)
        End Function

        ''' <summary>
        ''' The base event is raised first, then the typed one with the same row and action. The
        ''' cast holds because NewRowFromBuilder makes every row typed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not Me.T_ShzShisanJokyoRowChangedEvent Is Nothing) Then RaiseEvent T_ShzShisanJokyoRowChanged(Me, New T_ShzShisanJokyoRowChangeEvent(CType(e.Row, T_ShzShisanJokyoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not Me.T_ShzShisanJokyoRowChangingEvent Is Nothing) Then RaiseEvent T_ShzShisanJokyoRowChanging(Me, New T_ShzShisanJokyoRowChangeEvent(CType(e.Row, T_ShzShisanJokyoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised once the row is marked deleted. Its column values can then be read only through
        ''' the Original row version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not Me.T_ShzShisanJokyoRowDeletedEvent Is Nothing) Then RaiseEvent T_ShzShisanJokyoRowDeleted(Me, New T_ShzShisanJokyoRowChangeEvent(CType(e.Row, T_ShzShisanJokyoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the delete takes effect, so handlers can still read the row's current
        ''' values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not Me.T_ShzShisanJokyoRowDeletingEvent Is Nothing) Then RaiseEvent T_ShzShisanJokyoRowDeleting(Me, New T_ShzShisanJokyoRowChangeEvent(CType(e.Row, T_ShzShisanJokyoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
        ''' delete is kept for a later update.
        ''' </summary>
        Public Sub RemoveT_ShzShisanJokyoRow(ByVal row As T_ShzShisanJokyoRow)
            Me.Rows.Remove(row)
        End Sub

    End Class
#End Region 'T_ShzShisanJokyoDataTable()

#Region " T_ShzShisanJokyoRow "
    ''' <summary>
    ''' �e���o�[�ǂݏ������Ԃ������ȗL�p�s�N���X
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class T_ShzShisanJokyoRow
        Inherits DataRow

        ''' <summary>
        ''' The owning table, cached from the builder. Every property gets its column name from this
        ''' table's column fields.
        ''' </summary>
        Private tableT_ShzShisanJokyo As T_ShzShisanJokyoDataTable

        ''' <summary>
        ''' NewRowFromBuilder reaches this constructor, so Me.Table is the typed table and the cast
        ''' holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzShisanJokyo = CType(Me.Table, T_ShzShisanJokyoDataTable)
        End Sub

        '�n��R�[�h
        Public Property NJimushoID() As Object
            Get
                ' The N-prefixed properties pass the raw stored value through unchanged, DBNull
                ' included, and accept DBNull or any object on set.
                Return Me(Me.tableT_ShzShisanJokyo.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShisanJokyo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        '�n��R�[�h
        Public Property JimushoID() As String
            Get
                ' The stored value goes through NStr rather than a direct cast, and there is no
                ' Try here, unlike the getters for the nullable columns.
                Return NStr(Me(Me.tableT_ShzShisanJokyo.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzShisanJokyo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        '��������ID
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzShisanJokyo.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShisanJokyo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        '��������ID
        Public Property NaibuID() As Integer
            Get
                ' The value is read through NInt; the setter stores the Integer as a boxed value.
                Return NInt(Me(Me.tableT_ShzShisanJokyo.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableT_ShzShisanJokyo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        '�A��
        Public Property NRenban() As Object
            Get
                Return Me(Me.tableT_ShzShisanJokyo.RenbanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShisanJokyo.RenbanColumn.ColumnName) = value
            End Set
        End Property

        '�A��
        Public Property Renban() As Integer
            Get
                ' Reads Renban the same way as NaibuID, through NInt.
                Return NInt(Me(Me.tableT_ShzShisanJokyo.RenbanColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableT_ShzShisanJokyo.RenbanColumn.ColumnName) = value
            End Set
        End Property

        '���Y���
        Public Property NShisanShurui() As Object
            Get
                Return Me(Me.tableT_ShzShisanJokyo.ShisanShuruiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShisanJokyo.ShisanShuruiColumn.ColumnName) = value
            End Set
        End Property

        '���Y���
        Public Property ShisanShurui() As String
            Get
                ' Any InvalidCastException raised by the read is rethrown as a
                ' StrongTypingException, with the original kept as its inner exception.
                Try
                    Return NStr(Me(Me.tableT_ShzShisanJokyo.ShisanShuruiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzShisanJokyo.ShisanShuruiColumn.ColumnName) = value
            End Set
        End Property

        '�擾��
        Public Property NShutokuDate() As Object
            Get
                Return Me(Me.tableT_ShzShisanJokyo.ShutokuDateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShisanJokyo.ShutokuDateColumn.ColumnName) = value
            End Set
        End Property

        '�擾��
        Public Property ShutokuDate() As Date
            Get
                Try
                    ' A direct CType from Object to Date throws InvalidCastException when the cell
                    ' holds DBNull. Callers should test IsShutokuDateNull first; otherwise the
                    ' catch turns the failure into a StrongTypingException.
                    Return CType(Me(Me.tableT_ShzShisanJokyo.ShutokuDateColumn.ColumnName), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableT_ShzShisanJokyo.ShutokuDateColumn.ColumnName) = value
            End Set
        End Property

        '�擾���i
        Public Property NShutokuKakaku() As Object
            Get
                Return Me(Me.tableT_ShzShisanJokyo.ShutokuKakakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShisanJokyo.ShutokuKakakuColumn.ColumnName) = value
            End Set
        End Property

        '�擾���i
        Public Property ShutokuKakaku() As Decimal
            Get
                Try
                    ' The value passes through NDec before being returned as a Decimal; the catch
                    ' handles only InvalidCastException.
                    Return NDec(Me(Me.tableT_ShzShisanJokyo.ShutokuKakakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShisanJokyo.ShutokuKakakuColumn.ColumnName) = value
            End Set
        End Property

        '�������
        Public Property NTorihikisakiName() As Object
            Get
                Return Me(Me.tableT_ShzShisanJokyo.TorihikisakiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShisanJokyo.TorihikisakiNameColumn.ColumnName) = value
            End Set
        End Property

        '�������
        Public Property TorihikisakiName() As String
            Get
                Try
                    Return NStr(Me(Me.tableT_ShzShisanJokyo.TorihikisakiNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzShisanJokyo.TorihikisakiNameColumn.ColumnName) = value
            End Set
        End Property

        '�����Z��
        Public Property NTorihikisakiAddress() As Object
            Get
                Return Me(Me.tableT_ShzShisanJokyo.TorihikisakiAddressColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShisanJokyo.TorihikisakiAddressColumn.ColumnName) = value
            End Set
        End Property

        '�����Z��
        Public Property TorihikisakiAddress() As String
            Get
                Try
                    Return NStr(Me(Me.tableT_ShzShisanJokyo.TorihikisakiAddressColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzShisanJokyo.TorihikisakiAddressColumn.ColumnName) = value
            End Set
        End Property

        '�s�o�[�W����
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzShisanJokyo.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShisanJokyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        '�s�o�[�W����
        Public Property RowVersion() As Byte()
            Get
                Try
                    ' CType to Byte() raises InvalidCastException when the cell holds DBNull, so
                    ' test IsRowVersionNull before reading.
                    Return CType(Me(Me.tableT_ShzShisanJokyo.RowVersionColumn.ColumnName), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableT_ShzShisanJokyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        '�ŏI�X�V���[�U�[ID
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzShisanJokyo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShisanJokyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        '�ŏI�X�V���[�U�[ID
        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return NStr(Me(Me.tableT_ShzShisanJokyo.LastUpdateUserIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzShisanJokyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        '�ŏI�X�V�N����
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzShisanJokyo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShisanJokyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        '�ŏI�X�V�N����
        Public Property LastUpdateTime() As Date
            Get
                Try
                    ' Uses the same Date cast as ShutokuDate, with the same need to test
                    ' IsLastUpdateTimeNull first.
                    Return CType(Me(Me.tableT_ShzShisanJokyo.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableT_ShzShisanJokyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        '���Y���
        Public Function IsShisanShuruiNull() As Boolean
            ' True when the cell holds DBNull. This is the check to make before the typed getter,
            ' which cannot return a null value.
            Return Me.IsNull(Me.tableT_ShzShisanJokyo.ShisanShuruiColumn.ColumnName)
        End Function

        '���Y���
        Public Sub SetShisanShuruiNull()
            ' Convert.DBNull is DBNull.Value. Only the columns that allow DBNull have setters like
            ' this, because the three key columns reject it.
            Me(Me.tableT_ShzShisanJokyo.ShisanShuruiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '�擾��
        Public Function IsShutokuDateNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShisanJokyo.ShutokuDateColumn.ColumnName)
        End Function

        '�擾��
        Public Sub SetShutokuDateNull()
            Me(Me.tableT_ShzShisanJokyo.ShutokuDateColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '�擾���i
        Public Function IsShutokuKakakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShisanJokyo.ShutokuKakakuColumn.ColumnName)
        End Function

        '�擾���i
        Public Sub SetShutokuKakakuNull()
            Me(Me.tableT_ShzShisanJokyo.ShutokuKakakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '�������
        Public Function IsTorihikisakiNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShisanJokyo.TorihikisakiNameColumn.ColumnName)
        End Function

        '�������
        Public Sub SetTorihikisakiNameNull()
            Me(Me.tableT_ShzShisanJokyo.TorihikisakiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '�����Z��
        Public Function IsTorihikisakiAddressNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShisanJokyo.TorihikisakiAddressColumn.ColumnName)
        End Function

        '�����Z��
        Public Sub SetTorihikisakiAddressNull()
            Me(Me.tableT_ShzShisanJokyo.TorihikisakiAddressColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '�s�o�[�W����
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShisanJokyo.RowVersionColumn.ColumnName)
        End Function

        '�s�o�[�W����
        Public Sub SetRowVersionNull()
            Me(Me.tableT_ShzShisanJokyo.RowVersionColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '�ŏI�X�V���[�U�[ID
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShisanJokyo.LastUpdateUserIDColumn.ColumnName)
        End Function

        '�ŏI�X�V���[�U�[ID
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzShisanJokyo.LastUpdateUserIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '�ŏI�X�V�N����
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShisanJokyo.LastUpdateTimeColumn.ColumnName)
        End Function

        '�ŏI�X�V�N����
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ShzShisanJokyo.LastUpdateTimeColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class
#End Region 'T_ShzShisanJokyoRow

#Region " T_ShzShisanJokyoRowChangeEvent "
    ''' <summary>
    ''' Event argument that pairs the typed row with the DataRowAction reported by the base table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class T_ShzShisanJokyoRowChangeEvent
        Inherits EventArgs

        Private eventRow As T_ShzShisanJokyoRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Both values are fixed at construction; the class offers only getters.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzShisanJokyoRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As T_ShzShisanJokyoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
#End Region 'T_ShzShisanJokyoRowChangeEvent

#Region " Declarations "
    '�p�էH��t�l�����e�[�u��
    Private tableT_ShzShisanJokyo As T_ShzShisanJokyoDataTable
#End Region 'Declarations

End Class
