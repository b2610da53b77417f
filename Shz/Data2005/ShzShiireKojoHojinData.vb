' Defines a typed ADO.NET DataSet holding one table, T_ShzShiireKojoHojin, keyed on the pair
' JimushoID plus NaibuID, with the typed table, the typed row and a row-change event-argument
' class nested inside it. The DataSet creates or re-creates that table and then calls InitVars so
' that its cached table field, and the table's cached column fields, point at the live objects.
' Every typed row accessor reaches its column name through those cached fields, so they must be
' bound before rows are read or written. Serialization, XML reading and cloning all rebuild the
' schema through a plain DataSet or the base class and then rebind by name. Converting getters
' pass raw cell values through NullReplace helpers or CType, while the N-prefixed properties and
' the Is/Set...Null methods expose and clear the raw value.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.Diagnostics.DebuggerStepThrough(), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Public Class ShzShiireKojoHojinData
    Inherits DataSet

    ''' <summary>
    ''' Used by InitClass as the DataSetName of a freshly built instance; the serialization
    ''' constructor and ReadXmlSerializable copy whatever name the incoming schema or document
    ''' carries instead, so after those paths the name need not equal this constant.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzShiireKojoHojinData"

    ''' <summary>
    ''' Cached reference to the typed table, refreshed by InitVars; the public T_ShzShiireKojoHojin
    ''' property returns it directly, so it is Nothing whenever the Tables collection holds no table
    ''' of that name at the last rebind.
    ''' </summary>
    Private tableT_ShzShiireKojoHojin As T_ShzShiireKojoHojinDataTable

    ''' <summary>
    ''' Builds the default schema through InitClass before the collection handlers are attached, so
    ''' the schema is complete before SchemaChanged can ever run.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
        ' One delegate instance serves both the table and the relation collections; SchemaChanged
        ' acts on removals only, so the additions made during construction have no effect on it.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Serialization constructor: when the stored XmlSchema entry is present, the schema is rebuilt
    ''' from it rather than from InitClass, so the deserialized instance matches the sender's
    ''' schema, including any further tables, which Merge with MissingSchemaAction.Add brings in.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' Reads as Not ((strSchema) Is Nothing), because Is binds more tightly than Not in Visual
        ' Basic; the same form is used for the table checks below.
        If (Not (strSchema) Is Nothing) Then
            ' A throwaway untyped DataSet only parses the schema text; its objects are then copied
            ' or merged into this instance.
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The named table is wrapped in the typed class and added first, so that Merge, which
            ' only adds what is missing, fills this typed table with columns instead of creating a
            ' plain DataTable of the same name.
            If (Not (ds.Tables("T_ShzShiireKojoHojin")) Is Nothing) Then
                Tables.Add(New T_ShzShiireKojoHojinDataTable(ds.Tables("T_ShzShiireKojoHojin")))
            End If
            ' Dataset-level settings come from the parsed schema on this branch, because InitClass
            ' is not run here and nothing else would set them.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies the columns,
            ' constraints and any extra tables from the parsed schema into this instance.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds the cached table and column fields to the objects Merge produced; without this
            ' step the typed table property and every row accessor would see Nothing.
            InitVars()
        Else
            ' No stored schema: the built-in schema from InitClass is used instead.
            InitClass()
        End If
        ' Loads the serialized rows into whichever schema the branch above set up, so it has to
        ' come after that branch.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property T_ShzShiireKojoHojin() As T_ShzShiireKojoHojinDataTable
        Get
            Return Me.tableT_ShzShiireKojoHojin
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the structure without the rows and produces an instance of this same
    ''' type; InitVars then rebinds the copy's cached field by name to the table that is actually in
    ''' its Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ShzShiireKojoHojinData = CType(MyBase.Clone, ShzShiireKojoHojinData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False tells design-time serialization not to persist the Tables collection, which
    ''' the constructors rebuild themselves; ShouldSerializeRelations below does the same for
    ''' relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Called when this DataSet is read through IXmlSerializable. Reset first drops the existing
    ''' tables and relations so the incoming document defines the schema; then the same wrap, copy,
    ''' merge and rebind sequence as the serialization constructor runs, this time carrying rows as
    ''' well as schema because ReadXml loads data.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        Me.Reset()
        Dim ds As New DataSet
        ' If the document carries no inline schema, ReadXml infers one, so the column types merged
        ' in may differ from the ones InitClass would build.
        ds.ReadXml(reader)
        If (Not (ds.Tables("T_ShzShiireKojoHojin")) Is Nothing) Then
            Tables.Add(New T_ShzShiireKojoHojinDataTable(ds.Tables("T_ShzShiireKojoHojin")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Rows and schema objects of the temporary DataSet are merged in; the typed table added
        ' just before receives the matching table's columns and rows.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        InitVars()
    End Sub

    ''' <summary>
    ''' Renders this DataSet's schema to memory and parses it back into an XmlSchema object, which
    ''' is what IXmlSerializable schema export expects.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream()
        WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' Rewinds the stream; reading from the end position left by WriteXmlSchema would find no
        ' content to parse.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Rebinds the cached table field by name and, when a table is found, its column fields. It
    ''' runs after each path that replaces the table object (deserialization, ReadXmlSerializable,
    ''' Clone) and on collection removals; if no table of that name exists, the field becomes
    ''' Nothing and the column step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableT_ShzShiireKojoHojin = CType(Me.Tables("T_ShzShiireKojoHojin"), T_ShzShiireKojoHojinDataTable)
        If (Not (Me.tableT_ShzShiireKojoHojin) Is Nothing) Then
            Me.tableT_ShzShiireKojoHojin.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default schema: dataset settings first, then one typed table whose own
    ''' constructor adds its 30 columns and the key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' A fixed en-US locale rather than the current culture, so string comparison and sorting
        ' in this DataSet do not depend on the culture of the machine it runs on.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        ' With CaseSensitive False, the key's JimushoID part ignores case: a row keyed "a1", 5
        ' collides with an existing "A1", 5, and FindByJimushoIDNaibuID("A1", 5) also finds a row
        ' stored as "a1", 5.
        Me.CaseSensitive = False
        ' Enforced constraints make Rows.Add and key edits throw at once on a duplicate
        ' JimushoID/NaibuID pair or on a null key part.
        Me.EnforceConstraints = True
        ' The field is assigned before the table is added, so the typed property is valid right
        ' away even though SchemaChanged ignores additions.
        Me.tableT_ShzShiireKojoHojin = New T_ShzShiireKojoHojinDataTable
        Tables.Add(Me.tableT_ShzShiireKojoHojin)
    End Sub

    ''' <summary>
    ''' Keeps design-time serialization from persisting the typed table property, whose contents
    ''' InitClass rebuilds.
    ''' </summary>
    Private Function ShouldSerializeT_ShzShiireKojoHojin() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals trigger a rebind: after a table or relation is removed, InitVars sets the
    ''' cached field to the table now found under that name, or to Nothing. Additions are ignored,
    ''' so a table added later under the same name is not picked up until InitVars runs again.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events, which the table raises from its OnRow...
    ''' overrides.
    ''' </summary>
    Public Delegate Sub T_ShzShiireKojoHojinRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzShiireKojoHojinRowChangeEvent)

    ''' <summary>
    ''' Typed DataTable whose columns are created in InitClass and cached in private fields. The
    ''' Friend ...Column properties hand those fields to the row class, and the typed events repeat
    ''' the base row events with the row already cast.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class T_ShzShiireKojoHojinDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The column fields are filled either by InitClass for a new table or by InitVars for a
        ''' table whose columns came from elsewhere; the row accessors depend on them being
        ''' non-Nothing.
        ''' </summary>
        Private columnJimushoID As DataColumn

        Private columnNaibuID As DataColumn

        ''' <summary>
        ''' Each numbered group from 1 to 7, except 5, has Iran, Roran and Kojotaisho columns;
        ''' groups 5, 8 and 9 have only a Kojotaisho column. All of them are Decimal and accept
        ''' DBNull.
        ''' </summary>
        Private columnShiireKojo1Iran As DataColumn

        Private columnShiireKojo1Roran As DataColumn

        Private columnShiireKojo1Kojotaisho As DataColumn

        Private columnShiireKojo2Iran As DataColumn

        Private columnShiireKojo2Roran As DataColumn

        Private columnShiireKojo2Kojotaisho As DataColumn

        Private columnShiireKojo3Iran As DataColumn

        Private columnShiireKojo3Roran As DataColumn

        Private columnShiireKojo3Kojotaisho As DataColumn

        Private columnShiireKojo4Iran As DataColumn

        Private columnShiireKojo4Roran As DataColumn

        Private columnShiireKojo4Kojotaisho As DataColumn

        Private columnShiireKojo5Kojotaisho As DataColumn

        Private columnShiireKojo6Iran As DataColumn

        Private columnShiireKojo6Roran As DataColumn

        Private columnShiireKojo6Kojotaisho As DataColumn

        Private columnShiireKojo7Iran As DataColumn

        Private columnShiireKojo7Roran As DataColumn

        Private columnShiireKojo7Kojotaisho As DataColumn

        Private columnShiireKojo8Kojotaisho As DataColumn

        Private columnShiireKojo9Kojotaisho As DataColumn

        ''' <summary>
        ''' SetsubiKbn, YushutsuKbn and OtherKbn are Boolean columns that accept DBNull; the row
        ''' reads them through NullReplace.NBool.
        ''' </summary>
        Private columnSetsubiKbn As DataColumn

        Private columnYushutsuKbn As DataColumn

        Private columnOtherKbn As DataColumn

        Private columnOther As DataColumn

        ''' <summary>
        ''' Byte array column; its row getter converts with CType, so a DBNull cell there surfaces
        ''' as StrongTypingException.
        ''' </summary>
        Private columnRowVersion As DataColumn

        Private columnLastUpdateUserID As DataColumn

        Private columnLastUpdateTime As DataColumn

        ''' <summary>
        ''' Builds a fresh table with its full column set and key; the DataSet's InitClass and
        ''' CreateInstance both use it.
        ''' </summary>
        Friend Sub New()
            MyBase.New("T_ShzShiireKojoHojin")
            InitClass()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from a table built from parsed schema, not its columns;
        ''' the columns arrive when the owning DataSet merges that source table, and InitVars then
        ''' binds them. table.DataSet must not be Nothing, since each setting is compared with the
        ''' DataSet's.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are set only when the source table overrode its
            ' DataSet's value, so otherwise this table keeps inheriting the value from whatever
            ' DataSet it joins.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, for example en-US against ja-JP, not by
            ' object identity.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally, because
            ' the DataSet has no matching value for them to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Equals Rows.Count, which includes rows marked deleted until their changes are
                ' accepted.
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Like every Friend ...Column property below, this returns the cached field without
        ''' checking; it is Nothing until InitClass or InitVars has run.
        ''' </summary>
        Friend ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                Return columnJimushoID
            End Get
        End Property

        Friend ReadOnly Property NaibuIDColumn() As DataColumn
            Get
                Return columnNaibuID
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo1IranColumn() As DataColumn
            Get
                Return columnShiireKojo1Iran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo1RoranColumn() As DataColumn
            Get
                Return columnShiireKojo1Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo1KojotaishoColumn() As DataColumn
            Get
                Return columnShiireKojo1Kojotaisho
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo2IranColumn() As DataColumn
            Get
                Return columnShiireKojo2Iran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo2RoranColumn() As DataColumn
            Get
                Return columnShiireKojo2Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo2KojotaishoColumn() As DataColumn
            Get
                Return columnShiireKojo2Kojotaisho
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo3IranColumn() As DataColumn
            Get
                Return columnShiireKojo3Iran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo3RoranColumn() As DataColumn
            Get
                Return columnShiireKojo3Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo3KojotaishoColumn() As DataColumn
            Get
                Return columnShiireKojo3Kojotaisho
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo4IranColumn() As DataColumn
            Get
                Return columnShiireKojo4Iran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo4RoranColumn() As DataColumn
            Get
                Return columnShiireKojo4Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo4KojotaishoColumn() As DataColumn
            Get
                Return columnShiireKojo4Kojotaisho
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo5KojotaishoColumn() As DataColumn
            Get
                Return columnShiireKojo5Kojotaisho
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo6IranColumn() As DataColumn
            Get
                Return columnShiireKojo6Iran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo6RoranColumn() As DataColumn
            Get
                Return columnShiireKojo6Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo6KojotaishoColumn() As DataColumn
            Get
                Return columnShiireKojo6Kojotaisho
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo7IranColumn() As DataColumn
            Get
                Return columnShiireKojo7Iran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo7RoranColumn() As DataColumn
            Get
                Return columnShiireKojo7Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo7KojotaishoColumn() As DataColumn
            Get
                Return columnShiireKojo7Kojotaisho
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo8KojotaishoColumn() As DataColumn
            Get
                Return columnShiireKojo8Kojotaisho
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo9KojotaishoColumn() As DataColumn
            Get
                Return columnShiireKojo9Kojotaisho
            End Get
        End Property

        ''' <summary>
        ''' The flag column properties follow the same pattern; the row class uses them only to read
        ''' ColumnName.
        ''' </summary>
        Friend ReadOnly Property SetsubiKbnColumn() As DataColumn
            Get
                Return columnSetsubiKbn
            End Get
        End Property

        Friend ReadOnly Property YushutsuKbnColumn() As DataColumn
            Get
                Return columnYushutsuKbn
            End Get
        End Property

        Friend ReadOnly Property OtherKbnColumn() As DataColumn
            Get
                Return columnOtherKbn
            End Get
        End Property

        Friend ReadOnly Property OtherColumn() As DataColumn
            Get
                Return columnOther
            End Get
        End Property

        Friend ReadOnly Property RowVersionColumn() As DataColumn
            Get
                Return columnRowVersion
            End Get
        End Property

        Friend ReadOnly Property LastUpdateUserIDColumn() As DataColumn
            Get
                Return columnLastUpdateUserID
            End Get
        End Property

        Friend ReadOnly Property LastUpdateTimeColumn() As DataColumn
            Get
                Return columnLastUpdateTime
            End Get
        End Property

        ''' <summary>
        ''' Casts the base row to the typed row; NewRowFromBuilder makes every row created by this
        ''' table a T_ShzShiireKojoHojinRow, so the cast holds. An index outside 0 to Count - 1
        ''' throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzShiireKojoHojinRow
            Get
                Return CType(Me.Rows(index), T_ShzShiireKojoHojinRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the base RowChanged event, carrying the row already typed and the base
        ''' DataRowAction.
        ''' </summary>
        Public Event T_ShzShiireKojoHojinRowChanged As T_ShzShiireKojoHojinRowChangeEventHandler

        Public Event T_ShzShiireKojoHojinRowChanging As T_ShzShiireKojoHojinRowChangeEventHandler

        Public Event T_ShzShiireKojoHojinRowDeleted As T_ShzShiireKojoHojinRowChangeEventHandler

        Public Event T_ShzShiireKojoHojinRowDeleting As T_ShzShiireKojoHojinRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewT_ShzShiireKojoHojinRow; a row that belongs to another table, or
        ''' one already added, makes Rows.Add throw.
        ''' </summary>
        Public Overloads Sub AddT_ShzShiireKojoHojinRow(ByVal row As T_ShzShiireKojoHojinRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates a typed row, fills all 30 cells through ItemArray and adds it in one step. Each
        ''' Decimal and Boolean column gets a value this way, so to leave one DBNull, build the row
        ''' with NewT_ShzShiireKojoHojinRow and the Set...Null methods instead. A key pair already
        ''' present raises ConstraintException and no row is added.
        ''' </summary>
        Public Overloads Function AddT_ShzShiireKojoHojinRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ShiireKojo1Iran As Decimal, ByVal ShiireKojo1Roran As Decimal, ByVal ShiireKojo1Kojotaisho As Decimal, ByVal ShiireKojo2Iran As Decimal, ByVal ShiireKojo2Roran As Decimal, ByVal ShiireKojo2Kojotaisho As Decimal, ByVal ShiireKojo3Iran As Decimal, ByVal ShiireKojo3Roran As Decimal, ByVal ShiireKojo3Kojotaisho As Decimal, ByVal ShiireKojo4Iran As Decimal, ByVal ShiireKojo4Roran As Decimal, ByVal ShiireKojo4Kojotaisho As Decimal, ByVal ShiireKojo5Kojotaisho As Decimal, ByVal ShiireKojo6Iran As Decimal, ByVal ShiireKojo6Roran As Decimal, ByVal ShiireKojo6Kojotaisho As Decimal, ByVal ShiireKojo7Iran As Decimal, ByVal ShiireKojo7Roran As Decimal, ByVal ShiireKojo7Kojotaisho As Decimal, ByVal ShiireKojo8Kojotaisho As Decimal, ByVal ShiireKojo9Kojotaisho As Decimal, ByVal SetsubiKbn As Boolean, ByVal YushutsuKbn As Boolean, ByVal OtherKbn As Boolean, ByVal Other As String, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As T_ShzShiireKojoHojinRow
            Dim rowT_ShzShiireKojoHojinRow As T_ShzShiireKojoHojinRow = CType(Me.NewRow, T_ShzShiireKojoHojinRow)
            With rowT_ShzShiireKojoHojinRow
                ' Position in this array must follow InitClass's column order: zero-based element
                ' 14 lands in ShiireKojo5Kojotaisho and element 21 in ShiireKojo8Kojotaisho, so
                ' reordering columns without reordering this array puts values into the wrong
                ' columns.
                .ItemArray = New Object() {JimushoID, NaibuID, ShiireKojo1Iran, ShiireKojo1Roran, ShiireKojo1Kojotaisho, ShiireKojo2Iran, ShiireKojo2Roran, ShiireKojo2Kojotaisho, ShiireKojo3Iran, ShiireKojo3Roran, ShiireKojo3Kojotaisho, ShiireKojo4Iran, ShiireKojo4Roran, ShiireKojo4Kojotaisho, ShiireKojo5Kojotaisho, ShiireKojo6Iran, ShiireKojo6Roran, ShiireKojo6Kojotaisho, ShiireKojo7Iran, ShiireKojo7Roran, ShiireKojo7Kojotaisho, ShiireKojo8Kojotaisho, ShiireKojo9Kojotaisho, SetsubiKbn, YushutsuKbn, OtherKbn, Other, RowVersion, LastUpdateUserID, LastUpdateTime}
            End With
            ' Adding raises RowChanging and RowChanged with action Add, and with them the typed
            ' events, before the row is returned.
            Me.Rows.Add(rowT_ShzShiireKojoHojinRow)
            Return rowT_ShzShiireKojoHojinRow
        End Function

        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzShiireKojoHojinRow
            ' Uses the primary key declared in InitClass; the array order, JimushoID then NaibuID,
            ' must match the key's column order. Returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}), T_ShzShiireKojoHojinRow)
        End Function

        ''' <summary>
        ''' Enumerates Rows, so For Each over the table yields T_ShzShiireKojoHojinRow instances
        ''' that can be cast directly.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone creates the copy through CreateInstance and copies the schema without
        ''' rows; InitVars then rebinds the copy's column fields by name to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As T_ShzShiireKojoHojinDataTable = CType(MyBase.Clone, T_ShzShiireKojoHojinDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base-class copying such as Clone and Copy produce this typed class rather than a
        ''' plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New T_ShzShiireKojoHojinDataTable
        End Function

        ''' <summary>
        ''' Looks up each column by name; a name missing from Columns leaves that field Nothing, and
        ''' the matching row property would then fail with NullReferenceException when it reads
        ''' ColumnName.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnShiireKojo1Iran = MyBase.Columns("ShiireKojo1Iran")
            Me.columnShiireKojo1Roran = MyBase.Columns("ShiireKojo1Roran")
            Me.columnShiireKojo1Kojotaisho = MyBase.Columns("ShiireKojo1Kojotaisho")
            Me.columnShiireKojo2Iran = MyBase.Columns("ShiireKojo2Iran")
            Me.columnShiireKojo2Roran = MyBase.Columns("ShiireKojo2Roran")
            Me.columnShiireKojo2Kojotaisho = MyBase.Columns("ShiireKojo2Kojotaisho")
            Me.columnShiireKojo3Iran = MyBase.Columns("ShiireKojo3Iran")
            Me.columnShiireKojo3Roran = MyBase.Columns("ShiireKojo3Roran")
            Me.columnShiireKojo3Kojotaisho = MyBase.Columns("ShiireKojo3Kojotaisho")
            Me.columnShiireKojo4Iran = MyBase.Columns("ShiireKojo4Iran")
            Me.columnShiireKojo4Roran = MyBase.Columns("ShiireKojo4Roran")
            Me.columnShiireKojo4Kojotaisho = MyBase.Columns("ShiireKojo4Kojotaisho")
            Me.columnShiireKojo5Kojotaisho = MyBase.Columns("ShiireKojo5Kojotaisho")
            Me.columnShiireKojo6Iran = MyBase.Columns("ShiireKojo6Iran")
            Me.columnShiireKojo6Roran = MyBase.Columns("ShiireKojo6Roran")
            Me.columnShiireKojo6Kojotaisho = MyBase.Columns("ShiireKojo6Kojotaisho")
            Me.columnShiireKojo7Iran = MyBase.Columns("ShiireKojo7Iran")
            Me.columnShiireKojo7Roran = MyBase.Columns("ShiireKojo7Roran")
            Me.columnShiireKojo7Kojotaisho = MyBase.Columns("ShiireKojo7Kojotaisho")
            Me.columnShiireKojo8Kojotaisho = MyBase.Columns("ShiireKojo8Kojotaisho")
            Me.columnShiireKojo9Kojotaisho = MyBase.Columns("ShiireKojo9Kojotaisho")
            Me.columnSetsubiKbn = MyBase.Columns("SetsubiKbn")
            Me.columnYushutsuKbn = MyBase.Columns("YushutsuKbn")
            Me.columnOtherKbn = MyBase.Columns("OtherKbn")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        ''' <summary>
        ''' Creates the 30 columns in the order that AddT_ShzShiireKojoHojinRow's ItemArray depends
        ''' on, then declares the key on JimushoID and NaibuID.
        ''' </summary>
        Private Sub InitClass()
            ' Each column here uses MappingType.Element, so WriteXml writes its value as a child
            ' element rather than as an attribute.
            Me.columnJimushoID = New DataColumn("JimushoID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New DataColumn("NaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnShiireKojo1Iran = New DataColumn("ShiireKojo1Iran", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo1Iran)
            Me.columnShiireKojo1Roran = New DataColumn("ShiireKojo1Roran", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo1Roran)
            Me.columnShiireKojo1Kojotaisho = New DataColumn("ShiireKojo1Kojotaisho", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo1Kojotaisho)
            Me.columnShiireKojo2Iran = New DataColumn("ShiireKojo2Iran", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo2Iran)
            Me.columnShiireKojo2Roran = New DataColumn("ShiireKojo2Roran", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo2Roran)
            Me.columnShiireKojo2Kojotaisho = New DataColumn("ShiireKojo2Kojotaisho", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo2Kojotaisho)
            Me.columnShiireKojo3Iran = New DataColumn("ShiireKojo3Iran", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo3Iran)
            Me.columnShiireKojo3Roran = New DataColumn("ShiireKojo3Roran", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo3Roran)
            Me.columnShiireKojo3Kojotaisho = New DataColumn("ShiireKojo3Kojotaisho", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo3Kojotaisho)
            Me.columnShiireKojo4Iran = New DataColumn("ShiireKojo4Iran", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo4Iran)
            Me.columnShiireKojo4Roran = New DataColumn("ShiireKojo4Roran", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo4Roran)
            Me.columnShiireKojo4Kojotaisho = New DataColumn("ShiireKojo4Kojotaisho", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo4Kojotaisho)
            Me.columnShiireKojo5Kojotaisho = New DataColumn("ShiireKojo5Kojotaisho", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo5Kojotaisho)
            Me.columnShiireKojo6Iran = New DataColumn("ShiireKojo6Iran", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo6Iran)
            Me.columnShiireKojo6Roran = New DataColumn("ShiireKojo6Roran", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo6Roran)
            Me.columnShiireKojo6Kojotaisho = New DataColumn("ShiireKojo6Kojotaisho", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo6Kojotaisho)
            Me.columnShiireKojo7Iran = New DataColumn("ShiireKojo7Iran", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo7Iran)
            Me.columnShiireKojo7Roran = New DataColumn("ShiireKojo7Roran", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo7Roran)
            Me.columnShiireKojo7Kojotaisho = New DataColumn("ShiireKojo7Kojotaisho", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo7Kojotaisho)
            Me.columnShiireKojo8Kojotaisho = New DataColumn("ShiireKojo8Kojotaisho", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo8Kojotaisho)
            Me.columnShiireKojo9Kojotaisho = New DataColumn("ShiireKojo9Kojotaisho", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireKojo9Kojotaisho)
            Me.columnSetsubiKbn = New DataColumn("SetsubiKbn", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetsubiKbn)
            Me.columnYushutsuKbn = New DataColumn("YushutsuKbn", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYushutsuKbn)
            Me.columnOtherKbn = New DataColumn("OtherKbn", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherKbn)
            Me.columnOther = New DataColumn("Other", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            ' RowVersion holds a byte array, the only column here whose type is not a simple value
            ' type or String.
            Me.columnRowVersion = New DataColumn("RowVersion", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The third argument True makes this constraint the table's primary key, which
            ' Rows.Find in FindByJimushoIDNaibuID requires; without a primary key Find throws
            ' MissingPrimaryKeyException.
            Me.Constraints.Add(New UniqueConstraint("ShzShiireKojoHojinDataKey1", New DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, True))
            ' Both key columns reject DBNull, so a new row with either part unset is refused with
            ' NoNullAllowedException when it is added.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Returns a detached typed row whose cells are DBNull, because no column defines a default
        ''' value; it follows this table's schema but is not in Rows until added.
        ''' </summary>
        Public Function NewT_ShzShiireKojoHojinRow() As T_ShzShiireKojoHojinRow
            Return CType(Me.NewRow, T_ShzShiireKojoHojinRow)
        End Function

        ''' <summary>
        ''' Called by NewRow and whenever the base class creates rows, for example while loading;
        ''' creating the typed row here is what makes each cast to T_ShzShiireKojoHojinRow in this
        ''' class hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New T_ShzShiireKojoHojinRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use for the arrays it builds, for example in
        ''' Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(T_ShzShiireKojoHojinRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers hear of the change before
        ''' typed subscribers; e.Action tells Add, Change, Commit and the other actions apart.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_ShzShiireKojoHojinRowChanged(Me, New T_ShzShiireKojoHojinRowChangeEvent(CType(e.Row, T_ShzShiireKojoHojinRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change is applied, with the same ordering as OnRowChanged: base event
        ''' first, typed event second.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_ShzShiireKojoHojinRowChanging(Me, New T_ShzShiireKojoHojinRowChangeEvent(CType(e.Row, T_ShzShiireKojoHojinRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the row is marked deleted; reading its current values from a handler then
        ''' throws DeletedRowInaccessibleException, while original values stay readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_ShzShiireKojoHojinRowDeleted(Me, New T_ShzShiireKojoHojinRowChangeEvent(CType(e.Row, T_ShzShiireKojoHojinRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's current values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_ShzShiireKojoHojinRowDeleting(Me, New T_ShzShiireKojoHojinRowChangeEvent(CType(e.Row, T_ShzShiireKojoHojinRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table instead of leaving it marked deleted, so no
        ''' pending delete remains for a later update; row.Delete keeps one.
        ''' </summary>
        Public Sub RemoveT_ShzShiireKojoHojinRow(ByVal row As T_ShzShiireKojoHojinRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' Typed row whose properties come in pairs: the N-prefixed one exposes the raw cell as Object,
    ''' including DBNull, and the plain one converts it. Setters of both write the cell directly, so
    ''' constraints and row events apply as for any DataRow edit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class T_ShzShiireKojoHojinRow
        Inherits DataRow

        ''' <summary>
        ''' Owning typed table, cached once at construction; every accessor reaches its column name
        ''' through it.
        ''' </summary>
        Private tableT_ShzShiireKojoHojin As T_ShzShiireKojoHojinDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table that built this row via NewRowFromBuilder, so the cast holds.
            Me.tableT_ShzShiireKojoHojin = CType(Me.Table, T_ShzShiireKojoHojinDataTable)
        End Sub

        ''' <summary>
        ''' Raw access: the getter returns DBNull for an empty cell and the setter accepts
        ''' DBNull.Value. For this key column, writing DBNull to a row already in the table throws,
        ''' because AllowDBNull is False.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike most converting getters below, this one has no Try block; the cell goes straight
        ''' to NullReplace.NStr.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableT_ShzShiireKojoHojin.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                ' A changed key part on a row already in the table is checked against the primary
                ' key at once; giving a second row the pair the first already holds throws
                ' ConstraintException.
                Me(Me.tableT_ShzShiireKojoHojin.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                ' The raw cell is converted by NullReplace.NInt; the setter stores the Integer as
                ' is.
                Return NullReplace.NInt(Me(Me.tableT_ShzShiireKojoHojin.NaibuIDColumn.ColumnName))

            End Get
            Set(ByVal value As Integer)
                Me(Me.tableT_ShzShiireKojoHojin.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo1Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo1IranColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo1IranColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Converting getter: the cell goes through NullReplace.NDec, and an InvalidCastException
        ''' from that call is rethrown as StrongTypingException, with a message saying the value
        ''' cannot be retrieved because it is DBNull. Each Decimal column below repeats this shape.
        ''' </summary>
        Public Property ShiireKojo1Iran() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo1IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The setter always stores a Decimal; to clear the cell use SetShiireKojo1IranNull
                ' or assign DBNull.Value through NShiireKojo1Iran.
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo1IranColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo1Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo1RoranColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo1RoranColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo1Roran() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo1RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo1RoranColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo1Kojotaisho() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo1KojotaishoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo1KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo1Kojotaisho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo1KojotaishoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo1KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo2Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo2IranColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo2IranColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo2Iran() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo2IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo2IranColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo2Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo2RoranColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo2RoranColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo2Roran() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo2RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo2RoranColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo2Kojotaisho() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo2KojotaishoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo2KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo2Kojotaisho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo2KojotaishoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo2KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo3Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo3IranColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo3IranColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo3Iran() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo3IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo3IranColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo3Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo3RoranColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo3RoranColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo3Roran() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo3RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo3RoranColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo3Kojotaisho() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo3KojotaishoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo3KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo3Kojotaisho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo3KojotaishoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo3KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo4Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo4IranColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo4IranColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo4Iran() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo4IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo4IranColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo4Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo4RoranColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo4RoranColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo4Roran() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo4RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo4RoranColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo4Kojotaisho() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo4KojotaishoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo4KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo4Kojotaisho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo4KojotaishoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo4KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo5Kojotaisho() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo5KojotaishoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo5KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Group 5 has only this Kojotaisho property pair, like groups 8 and 9; it has no Iran or
        ''' Roran pair.
        ''' </summary>
        Public Property ShiireKojo5Kojotaisho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo5KojotaishoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo5KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo6Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo6IranColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo6IranColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo6Iran() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo6IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo6IranColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo6Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo6RoranColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo6RoranColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo6Roran() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo6RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo6RoranColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo6Kojotaisho() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo6KojotaishoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo6KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo6Kojotaisho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo6KojotaishoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo6KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo7Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo7IranColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo7IranColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo7Iran() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo7IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo7IranColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo7Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo7RoranColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo7RoranColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo7Roran() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo7RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo7RoranColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo7Kojotaisho() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo7KojotaishoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo7KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo7Kojotaisho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo7KojotaishoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo7KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo8Kojotaisho() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo8KojotaishoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo8KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo8Kojotaisho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo8KojotaishoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo8KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShiireKojo9Kojotaisho() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo9KojotaishoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo9KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShiireKojo9Kojotaisho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo9KojotaishoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo9KojotaishoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NSetsubiKbn() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.SetsubiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.SetsubiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The Boolean flags use NullReplace.NBool inside the same Try shape as the Decimal
        ''' getters.
        ''' </summary>
        Public Property SetsubiKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzShiireKojoHojin.SetsubiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzShiireKojoHojin.SetsubiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NYushutsuKbn() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.YushutsuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.YushutsuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property YushutsuKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzShiireKojoHojin.YushutsuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzShiireKojoHojin.YushutsuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NOtherKbn() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.OtherKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.OtherKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property OtherKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzShiireKojoHojin.OtherKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzShiireKojoHojin.OtherKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NOther() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.OtherColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.OtherColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Other goes through NullReplace.NStr inside a Try block, unlike JimushoID, which has
        ''' none.
        ''' </summary>
        Public Property Other() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_ShzShiireKojoHojin.OtherColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzShiireKojoHojin.OtherColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' RowVersion has no NullReplace helper; CType converts the cell directly.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try
                    ' CType of a DBNull cell to Byte() raises InvalidCastException, which the
                    ' Catch turns into StrongTypingException; call IsRowVersionNull first to avoid
                    ' it.
                    Return CType(Me(Me.tableT_ShzShiireKojoHojin.RowVersionColumn.ColumnName), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableT_ShzShiireKojoHojin.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    ' LastUpdateUserID follows the same NullReplace.NStr shape as Other.
                    Return NullReplace.NStr(Me(Me.tableT_ShzShiireKojoHojin.LastUpdateUserIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzShiireKojoHojin.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojoHojin.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShiireKojoHojin.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    ' As with RowVersion, CType of DBNull to Date raises InvalidCastException,
                    ' wrapped as StrongTypingException; a row made by NewT_ShzShiireKojoHojinRow
                    ' and never given a time throws here until a value is set.
                    Return CType(Me(Me.tableT_ShzShiireKojoHojin.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableT_ShzShiireKojoHojin.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Is...Null and Set...Null pairs exist for each non-key column, 28 in all; the two key
        ''' columns have none because they may not hold DBNull.
        ''' </summary>
        Public Function IsShiireKojo1IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo1IranColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Assigning Convert.DBNull writes DBNull.Value; like any edit, it raises the table's
        ''' changing and changed events, both base and typed.
        ''' </summary>
        Public Sub SetShiireKojo1IranNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo1IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo1RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo1RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo1RoranNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo1RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo1KojotaishoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo1KojotaishoColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo1KojotaishoNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo1KojotaishoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo2IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo2IranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo2IranNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo2IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo2RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo2RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo2RoranNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo2RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo2KojotaishoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo2KojotaishoColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo2KojotaishoNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo2KojotaishoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo3IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo3IranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo3IranNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo3IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo3RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo3RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo3RoranNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo3RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo3KojotaishoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo3KojotaishoColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo3KojotaishoNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo3KojotaishoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo4IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo4IranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo4IranNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo4IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo4RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo4RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo4RoranNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo4RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo4KojotaishoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo4KojotaishoColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo4KojotaishoNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo4KojotaishoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo5KojotaishoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo5KojotaishoColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo5KojotaishoNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo5KojotaishoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo6IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo6IranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo6IranNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo6IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo6RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo6RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo6RoranNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo6RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo6KojotaishoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo6KojotaishoColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo6KojotaishoNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo6KojotaishoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo7IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo7IranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo7IranNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo7IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo7RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo7RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo7RoranNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo7RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo7KojotaishoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo7KojotaishoColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo7KojotaishoNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo7KojotaishoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo8KojotaishoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo8KojotaishoColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo8KojotaishoNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo8KojotaishoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo9KojotaishoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.ShiireKojo9KojotaishoColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo9KojotaishoNull()
            Me(Me.tableT_ShzShiireKojoHojin.ShiireKojo9KojotaishoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The flag checks report the raw DBNull state, which the NBool-based getter does not show
        ''' directly.
        ''' </summary>
        Public Function IsSetsubiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.SetsubiKbnColumn.ColumnName)
        End Function

        Public Sub SetSetsubiKbnNull()
            Me(Me.tableT_ShzShiireKojoHojin.SetsubiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYushutsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.YushutsuKbnColumn.ColumnName)
        End Function

        Public Sub SetYushutsuKbnNull()
            Me(Me.tableT_ShzShiireKojoHojin.YushutsuKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsOtherKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.OtherKbnColumn.ColumnName)
        End Function

        Public Sub SetOtherKbnNull()
            Me(Me.tableT_ShzShiireKojoHojin.OtherKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsOtherNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.OtherColumn.ColumnName)
        End Function

        Public Sub SetOtherNull()
            Me(Me.tableT_ShzShiireKojoHojin.OtherColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checking this before reading RowVersion avoids the StrongTypingException its getter
        ''' raises on DBNull.
        ''' </summary>
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.RowVersionColumn.ColumnName)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableT_ShzShiireKojoHojin.RowVersionColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.LastUpdateUserIDColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzShiireKojoHojin.LastUpdateUserIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checking this before reading LastUpdateTime avoids the StrongTypingException its getter
        ''' raises on DBNull.
        ''' </summary>
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojoHojin.LastUpdateTimeColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ShzShiireKojoHojin.LastUpdateTimeColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed row events: the row and the base DataRowAction, captured at
    ''' construction and read-only afterwards.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class T_ShzShiireKojoHojinRowChangeEvent
        Inherits EventArgs

        Private eventRow As T_ShzShiireKojoHojinRow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' Receives the row already cast by the table's OnRow... overrides, together with the
        ''' action taken unchanged from the base event arguments.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzShiireKojoHojinRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Gives the typed row directly, so handlers need no cast from DataRow.
        ''' </summary>
        Public ReadOnly Property Row() As T_ShzShiireKojoHojinRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The base DataRowAction, for example Add, Change, Delete or Commit, telling which kind of
        ''' change raised the event.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
