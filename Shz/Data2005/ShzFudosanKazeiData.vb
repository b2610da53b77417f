Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' T_ShzFudosanKazeiDataTable�N���X�ɕK�v�Ȑݒ���s��DataSet�N���X
''' </summary>
<Serializable(), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ShzFudosanKazeiData
    Inherits DataSet

    ''' <summary>TypeDataSetId</summary>
    Public Const TypeDataSetId As String = "ShzFudosanKazeiData"
    ''' <summary>�e�[�u���ϐ�</summary>
    Private tableT_ShzFudosanKazei As T_ShzFudosanKazeiDataTable

#Region "�R���X�g���N�^�|"
    ' <summary>
    ' �R���X�g���N�^�[
    ' </summary>
    Public Sub New()
        ' The DataSet holds exactly one table, T_ShzFudosanKazei. InitClass builds it for a new
        ' instance, and the constructor below rebuilds it during deserialization.
        MyBase.New()

        ' InitClass sets the DataSet-level settings, then creates the typed table with its columns
        ' and key and stores it in tableT_ShzFudosanKazei itself. This path therefore needs no
        ' InitVars call. Afterward the Tables collection holds one table, and the
        ' T_ShzFudosanKazei property returns it.
        Call Me.InitClass()

        ' The handler is attached only after InitClass, so adding the initial table does not go
        ' through SchemaChanged.
        Dim handler1 As New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)

        ' The same handler instance is attached to both collections. SchemaChanged acts on a
        ' removal from either one. Removing a relation also reruns InitVars, which rebinds the
        ' table and column fields by name and so leaves them unchanged when the table itself is
        ' still present.
        AddHandler Me.Tables.CollectionChanged, handler1
        ' InitClass creates no relation, but Relations is watched too. A relation brought in
        ' later, for instance by a Merge with MissingSchemaAction.Add, is covered when it is
        ' removed.
        AddHandler Me.Relations.CollectionChanged, handler1

    End Sub
    ' <summary>
    ' �R���X�g���N�^�[
    ' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                     ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The parameterless base constructor is used, so the base class reads nothing from info on
        ' its own. This constructor takes the schema string out below and then lets
        ' GetSerializationData read the rest. Both steps have to stay in that order.
        MyBase.New()

        ' A stream without a schema string gets the built-in schema from InitClass. Otherwise, the
        ' schema that was sent is rebuilt, so its settings override the InitClass defaults.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        ' GetValue returns Nothing only when the XmlSchema entry is present with a null value.
        ' When info has no such entry at all, SerializationInfo.GetValue throws a
        ' SerializationException before this test is reached.
        If strSchema Is Nothing Then

            ' This branch builds the full default column set and key, and InitClass assigns the
            ' cached table field directly. GetSerializationData below then reads the rows into
            ' those predefined columns.
            Call Me.InitClass()

        Else
            ' A scratch DataSet receives the schema string. It gets tables, columns and
            ' constraints but no rows, and it serves only as the source for the settings copy and
            ' the Merge that follow.
            Dim ds As New DataSet

            ' The string is read through a StringReader wrapped in an XmlTextReader. Malformed
            ' schema text makes ReadXmlSchema throw here, before this DataSet has any table or any
            ' handler attached.
            Call ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The lookup by the literal table name returns Nothing when the sent schema has no
            ' such table. In that case no typed table is created, the Merge can still add other
            ' tables as plain DataTables, and InitVars leaves the cached field Nothing.
            If (Not (ds.Tables("T_ShzFudosanKazei")) Is Nothing) Then
                ' The typed table is added before the Merge below so that the merged columns and
                ' rows land in it. If Merge found no table with this name, it would add a plain
                ' DataTable, and the typed accessors would never see the data.
                Me.Tables.Add(New T_ShzFudosanKazeiDataTable(ds.Tables("T_ShzFudosanKazei")))
            End If

            ' Name, prefix, namespace, locale, case rule and constraint setting are taken from the
            ' read schema. They replace the values left by the parameterless base constructor, so
            ' the rebuilt DataSet matches what was sent rather than the InitClass defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            ' Locale is copied before the Merge. The typed table's constructor copies its own
            ' Locale only when it differed from its DataSet's locale. When the sender's table had
            ' no locale of its own, the table follows the locale set here, and its sorting and
            ' string comparison follow with it.
            Me.Locale = ds.Locale
            ' The key check uses the resulting case setting. A schema sent with CaseSensitive True
            ' makes JimushoID "a01" and "A01" with the same NaibuID two different keys, where the
            ' InitClass default treats them as one.
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied as well. With it True, a key or null violation in the
            ' incoming data surfaces as a ConstraintException while this DataSet is being
            ' deserialized.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' This branch never calls InitClass, so all columns come from the read schema through
            ' MissingSchemaAction.Add. Passing False for preserveChanges means incoming values
            ' overwrite any existing ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' InitVars has to follow the Merge, because the columns it looks up by name do not
            ' exist until the Merge has added them.
            Call Me.InitVars()
        End If

        ' The row data is read only after the schema and the typed table are in place, so it fills
        ' the typed columns.
        Call Me.GetSerializationData(info, context)

        ' The handler is attached last, after the Merge and GetSerializationData. Tables added
        ' while the DataSet was being rebuilt therefore never reached SchemaChanged. Only
        ' collection changes made after construction do.
        Dim handler1 As New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)

        AddHandler Me.Tables.CollectionChanged, handler1
        AddHandler Me.Relations.CollectionChanged, handler1

    End Sub
#End Region

#Region "�v���p�e�B�|"

    ' <summary>
    ' T_ShzFudosanKazeiDataTable�I�u�W�F�N�g���擾����
    ' </summary>
    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property T_ShzFudosanKazei() As T_ShzFudosanKazeiDataTable
        Get
            ' This returns Nothing once the table has been removed from the DataSet, or when a
            ' loaded schema had no table of this name.
            Return Me.tableT_ShzFudosanKazei
        End Get
    End Property
#End Region

#Region "���\�b�h�|"

    ' <summary>
    ' �e�[�u���̂��ׂĂ̍s���R�s�[���������e�[�u�����쐬
    ' </summary>
    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone creates a new instance of this same runtime type and copies the structure,
        ' constraints and settings without any rows. That is why the cast to ShzFudosanKazeiData
        ' succeeds and why the clone starts empty.
        Dim cln As ShzFudosanKazeiData = CType(MyBase.Clone, ShzFudosanKazeiData)

        ' This rebinds the cloned DataSet's table field to the clone's own table, found by name.
        Call cln.InitVars()

        ' The caller receives the clone typed as the base DataSet. Casting it back to
        ' ShzFudosanKazeiData gives access to the T_ShzFudosanKazei property, which InitVars has
        ' just bound to the clone's own table.
        Return cln
    End Function


    ''' <summary>
    ''' Returning False stops the Tables collection from being persisted as content, so the table
    ''' structure comes from InitClass or the serialized schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Relations are not persisted either; this DataSet defines none in InitClass.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' DataSet calls this override when it is read through its IXmlSerializable.ReadXml
    ''' implementation, as happens during XmlSerializer deserialization. The reader passed in is
    ''' handed straight to ReadXml below.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' Reset drops the existing tables first. Otherwise the incoming table would be added next
        ' to the current one under the same name.
        Call Me.Reset()

        ' The XML is first loaded into a separate plain DataSet. This lets the typed table be
        ' created from the loaded schema before the Merge pulls the rows across.
        Dim ds As New DataSet

        ' Column types come from the XML. With an inline schema they keep their types; without
        ' one, ReadXml infers them from the content.
        Call ds.ReadXml(reader)

        ' A table becomes typed only when it is named T_ShzFudosanKazei. If the XML holds no such
        ' table, the T_ShzFudosanKazei property returns Nothing after this method, because the
        ' Reset above removed the table InitClass had built.
        If (Not (ds.Tables("T_ShzFudosanKazei")) Is Nothing) Then
            ' The table-copying constructor adds the typed table with no columns. The Merge below
            ' supplies both the columns and the rows, and it matches them to this table by name.
            Me.Tables.Add(New T_ShzFudosanKazeiDataTable(ds.Tables("T_ShzFudosanKazei")))
        End If

        ' These six settings are taken from the loaded XML. After this method, the DataSet name,
        ' namespace, locale and case rule reflect the document rather than the values InitClass
        ' set at construction.
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Merge with MissingSchemaAction.Add creates the columns the typed table lacks and copies
        ' the rows into it. Tables in the XML with other names are added next to it as plain
        ' DataTables.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

        ' InitVars runs after the Merge for the same reason as in the deserializing constructor:
        ' the columns exist only after the Merge.
        Call Me.InitVars()
    End Sub


    ''' <summary>
    ''' DataSet returns this schema from its IXmlSerializable.GetSchema implementation. The schema
    ''' describes the DataSet as it is at the moment of the call, so a DataSet whose table has been
    ''' removed produces a schema without that table.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' The schema is written into memory. The stream is read back within this same call and is
        ' not handed to anything else.
        Dim stream As New System.IO.MemoryStream

        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8 and omit the encoding
        ' attribute from the XML declaration.
        Call Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' The stream must be rewound to the start, or the reader below would begin at the end and
        ' read no schema.
        stream.Position = 0

        ' XmlSchema.Read parses the written text back into an XmlSchema object. The caller of
        ' GetSchemaSerializable needs that object rather than a string.
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' InitVars rebinds the cached table field after construction. Clone, the deserializing
    ''' constructor, ReadXmlSerializable and SchemaChanged call it, each after the Tables collection
    ''' has reached its final shape for that operation.
    ''' </summary>
    Friend Sub InitVars()
        ' The Tables indexer returns Nothing when no table has this name, so after a removal the
        ' field becomes Nothing and the table-level InitVars is skipped.
        Me.tableT_ShzFudosanKazei = CType(MyBase.Tables("T_ShzFudosanKazei"), T_ShzFudosanKazeiDataTable)

        ' The table-level InitVars runs only when a table of the expected name exists. A plain
        ' DataTable under that name would instead make the CType above throw an
        ' InvalidCastException, because it is not the typed class.
        If (Not (Me.tableT_ShzFudosanKazei) Is Nothing) Then
            ' This rebinds each cached column field of the table by name, so the typed row
            ' properties reach the table's current columns.
            Call Me.tableT_ShzFudosanKazei.InitVars()
        End If

    End Sub


    ''' <summary>
    ''' InitClass runs from the public constructor, and from the deserializing constructor when no
    ''' schema string was sent. It sets the DataSet defaults first and adds the table last, so the
    ''' table picks up the locale and case rule set here.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName comes from TypeDataSetId, so the DataSet is named ShzFudosanKazeiData, and
        ' WriteXml uses that name for its root element.
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' The locale is fixed rather than taken from the current thread. This keeps sorting,
        ' string comparison and expression evaluation the same on every machine.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        ' Comparisons here ignore case, and the key and Find inherit this setting. For example,
        ' JimushoID "a01" and "A01" with the same NaibuID count as one key, so the second Add
        ' fails.
        Me.CaseSensitive = False
        ' With constraints enforced, a duplicate or null key is rejected as soon as the row is
        ' added, not later.
        Me.EnforceConstraints = True

        ' The parameterless table constructor builds all 46 columns and the JimushoID plus NaibuID
        ' key before the table joins the DataSet.
        Me.tableT_ShzFudosanKazei = New T_ShzFudosanKazeiDataTable
        ' Adding the table makes this DataSet its owner. The table set neither its own Locale nor
        ' its own CaseSensitive, so it inherits the en-US locale and the case-insensitive
        ' comparison set above.
        MyBase.Tables.Add(Me.tableT_ShzFudosanKazei)
    End Sub


    ''' <summary>
    ''' This keeps the table property from being persisted even though its attribute marks it as
    ''' content.
    ''' </summary>
    Private Function ShouldSerializeT_ShzFudosanKazei() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' SchemaChanged receives CollectionChanged from both Tables and Relations. Add and Refresh
    ''' actions fall through without effect, so a table added later under the name T_ShzFudosanKazei
    ''' is bound only if a caller then runs InitVars.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            ' Only removals matter here. Rerunning InitVars clears the cached table field, so the
            ' T_ShzFudosanKazei property does not keep handing out a table that has left this
            ' DataSet.
            Call Me.InitVars()
        End If
    End Sub

#End Region

#Region "T_ShzFudosanKazeiDataTable�N���X�|"
    ' <summary>
    ' �s�폊�������N���X
    ' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class T_ShzFudosanKazeiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

#Region "�e�[�u���ϐ��|"
        ''' <summary>
        ''' The column fields are cached by InitClass or InitVars. Every typed accessor reads the
        ''' column name through them, so they must always point at this table's current columns.
        ''' </summary>
        Private columnJimushoID As DataColumn
        ''' <summary>
        ''' NaibuID is the second key column. Together with JimushoID, it identifies a row for
        ''' FindByJimushoIDNaibuID and for the unique constraint.
        ''' </summary>
        Private columnNaibuID As DataColumn
        ''' <summary>
        ''' The amount fields from here to columnFudosanKazei15A point at Decimal columns. The order
        ''' of these declarations does not matter, because the column order comes from the Add calls
        ''' in InitClass.
        ''' </summary>
        Private columnFudosanKazei1A As DataColumn
        Private columnFudosanKazei1B As DataColumn
        Private columnFudosanKazei1C As DataColumn
        Private columnFudosanKazei2A As DataColumn
        Private columnFudosanKazei2B As DataColumn
        Private columnFudosanKazei2C As DataColumn
        ''' <summary>
        ''' This field and columnFudosanKazeiName12 point at String columns that sit between the
        ''' Decimal amounts in the column order.
        ''' </summary>
        Private columnFudosanKazeiName3 As DataColumn
        Private columnFudosanKazei3A As DataColumn
        Private columnFudosanKazei3B As DataColumn
        Private columnFudosanKazei3C As DataColumn
        Private columnFudosanKazei4A As DataColumn
        Private columnFudosanKazei4B As DataColumn
        Private columnFudosanKazei4C As DataColumn
        Private columnFudosanKazei5A As DataColumn
        Private columnFudosanKazei5B As DataColumn
        Private columnFudosanKazei5C As DataColumn
        Private columnFudosanKazei6A As DataColumn
        Private columnFudosanKazei6B As DataColumn
        Private columnFudosanKazei7A As DataColumn
        Private columnFudosanKazei7C As DataColumn
        Private columnFudosanKazei8A As DataColumn
        Private columnFudosanKazei8B As DataColumn
        Private columnFudosanKazei9A As DataColumn
        Private columnFudosanKazei9B As DataColumn
        Private columnFudosanKazei10A As DataColumn
        Private columnFudosanKazei10B As DataColumn
        Private columnFudosanKazei10C As DataColumn
        Private columnFudosanKazei11A As DataColumn
        Private columnFudosanKazei11B As DataColumn
        Private columnFudosanKazei11C As DataColumn
        Private columnFudosanKazeiName12 As DataColumn
        Private columnFudosanKazei12A As DataColumn
        Private columnFudosanKazei12B As DataColumn
        Private columnFudosanKazei12C As DataColumn
        Private columnFudosanKazei13A As DataColumn
        Private columnFudosanKazei13B As DataColumn
        Private columnFudosanKazei13C As DataColumn
        Private columnFudosanKazei14A As DataColumn
        Private columnFudosanKazei14B As DataColumn
        Private columnFudosanKazei14C As DataColumn
        Private columnFudosanKazei15A As DataColumn
        ''' <summary>
        ''' RowVersion holds a byte array and, unlike the two key columns, may hold DBNull.
        ''' </summary>
        Private columnRowVersion As DataColumn
        Private columnLastUpdateUserID As DataColumn
        ''' <summary>
        ''' LastUpdateTime is a DateTime column that may hold DBNull. Its typed getter converts with
        ''' CType rather than through NullReplace.
        ''' </summary>
        Private columnLastUpdateTime As DataColumn
#End Region

        ''' <summary>
        ''' Only this constructor builds the full column set and key. The constructor that takes a
        ''' table leaves the columns to a later Merge.
        ''' </summary>
        Friend Sub New()
            ' The table name is a literal. It must match the name that the DataSet's InitVars, the
            ' deserializing constructor and ReadXmlSerializable look up, because each finds the
            ' table by this exact string.
            MyBase.New("T_ShzFudosanKazei")
            ' InitClass creates the columns in the order AddT_ShzFudosanKazeiRow relies on and
            ' assigns the column fields directly, so this path needs no InitVars call.
            Call Me.InitClass()
        End Sub


        ''' <summary>
        ''' This constructor copies only table-level settings, so the new table has no columns and
        ''' every column field stays Nothing until InitVars runs. The source table must belong to a
        ''' DataSet, because the three comparisons below read table.DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' The new table takes the source's name, which is T_ShzFudosanKazei at both call
            ' sites. The later Merge therefore finds it by name, and the DataSet's InitVars can
            ' bind it.
            MyBase.New(table.TableName)

            ' Each setting is copied only when it differs from the source DataSet's value.
            ' Otherwise the table keeps inheriting that setting from whichever DataSet it is added
            ' to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            ' Locales are compared through ToString, so two CultureInfo objects for the same
            ' culture name count as equal. For example, an en-US table in an en-US DataSet copies
            ' nothing, and the new table inherits the locale of the DataSet it joins.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            ' Namespace follows the same rule. It is set only when the source table's namespace
            ' differed from its DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace

            ' Prefix, MinimumCapacity and DisplayExpression are copied without any comparison
            ' against the DataSet.
            Me.Prefix = table.Prefix
            ' MinimumCapacity is the initial number of rows the table sizes its storage for.
            ' Copying it affects allocation only, not contents.
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub


#Region "�񋓋@�\�|"
        ' <summary>
        ' �񋓋@�\�̃v���p�e�B
        ' </summary>
        <Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges runs, so this count
                ' can exceed the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
#End Region

#Region "�v���p�e�B�|"
        ' <summary>
        ' �����R�[�h�̗�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                ' The column accessors are Friend, so only code in this assembly sees them. Each
                ' returns its cached field, which is Nothing on a table made by the table-copying
                ' constructor until InitVars runs, and Nothing when the column is absent.
                Return Me.columnJimushoID
            End Get
        End Property
        ' <summary>
        ' ��������R�[�h�̗�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property NaibuIDColumn() As DataColumn
            Get
                ' This accessor and JimushoIDColumn return the column pair that forms the primary
                ' key built in InitClass.
                Return Me.columnNaibuID
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei1AColumn() As DataColumn
            Get
                ' The row properties read ColumnName from the column these accessors return and
                ' then index the row by that name. A Nothing field therefore breaks every property
                ' that uses it.
                Return Me.columnFudosanKazei1A
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei1BColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei1B
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei1CColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei1C
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei2AColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei2A
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei2BColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei2B
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei2CColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei2C
            End Get
        End Property
        ' <summary>
        ' �s�ŗ���I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazeiName3Column() As DataColumn
            Get
                ' FudosanKazeiName3Column returns a String column, unlike the Decimal amount
                ' columns around it.
                Return Me.columnFudosanKazeiName3
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei3AColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei3A
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei3BColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei3B
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei3CColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei3C
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei4AColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei4A
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei4BColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei4B
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei4CColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei4C
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei5AColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei5A
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei5BColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei5B
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei5CColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei5C
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei6AColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei6A
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei6BColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei6B
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei7AColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei7A
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei7CColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei7C
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei8AColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei8A
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei8BColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei8B
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei9AColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei9A
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei9BColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei9B
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei10AColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei10A
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei10BColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei10B
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei10CColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei10C
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei11AColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei11A
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei11BColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei11B
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei11CColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei11C
            End Get
        End Property
        ' <summary>
        ' �s�ŗ���I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazeiName12Column() As DataColumn
            Get
                ' FudosanKazeiName12Column is the second String column among the amounts, at
                ' ordinal 32 in the InitClass order.
                Return Me.columnFudosanKazeiName12
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei12AColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei12A
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei12BColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei12B
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei12CColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei12C
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei13AColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei13A
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei13BColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei13B
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei13CColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei13C
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei14AColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei14A
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei14BColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei14B
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei14CColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei14C
            End Get
        End Property
        ' <summary>
        ' �s�ŗ�I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property FudosanKazei15AColumn() As DataColumn
            Get
                Return Me.columnFudosanKazei15A
            End Get
        End Property
        ' <summary>
        ' �����o�[�W������I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property RowVersionColumn() As DataColumn
            Get
                ' The typed RowVersion property, NRowVersion and the RowVersion null methods all
                ' reach the column name through this accessor.
                Return Me.columnRowVersion
            End Get
        End Property
        ' <summary>
        ' �ŏI�X�V�����[�U�[ID��I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property LastUpdateUserIDColumn() As DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        ' <summary>
        ' �ŏI�X�V������I�u�W�F�N�g���擾����
        ' </summary>
        Friend ReadOnly Property LastUpdateTimeColumn() As DataColumn
            Get
                ' LastUpdateTimeColumn returns the last column, at ordinal 45 in the InitClass
                ' order.
                Return Me.columnLastUpdateTime
            End Get
        End Property

        ''' <summary>
        ''' Item is the Default property, so table(0) returns the first row already typed. An index
        ''' outside the range of Rows makes the DataRowCollection indexer throw an
        ''' IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As T_ShzFudosanKazeiRow
            Get
                ' The index runs from 0 to Count - 1 and can return a row marked Deleted, whose
                ' current values cannot be read.
                Return CType(Me.Rows(index), T_ShzFudosanKazeiRow)
            End Get
        End Property
#End Region

#Region "T_ShzFudosanKazeiRowChange"
        ' <summary>
        ' �s�ύX�C�x���g�n���h��
        ' </summary>
        Public Event T_ShzFudosanKazeiRowChanged As T_ShzFudosanKazeiRowChangeEventHandler
        ' <summary>
        ' �s�ύX�C�x���g�n���h��
        ' </summary>
        Public Event T_ShzFudosanKazeiRowChanging As T_ShzFudosanKazeiRowChangeEventHandler
        ' <summary>
        ' �s�ύX�C�x���g�n���h��
        ' </summary>
        Public Event T_ShzFudosanKazeiRowDeleted As T_ShzFudosanKazeiRowChangeEventHandler
        ' <summary>
        ' �s�ύX�C�x���g�n���h��
        ' </summary>
        Public Event T_ShzFudosanKazeiRowDeleting As T_ShzFudosanKazeiRowChangeEventHandler
#End Region

#Region "�s�ǉ�"
        ' <summary>
        ' �s��ǉ�
        ' </summary>
        ' <param name="row">�s�I�u�W�F�N�g</param>
        Public Overloads Sub AddT_ShzFudosanKazeiRow(ByVal row As T_ShzFudosanKazeiRow)
            ' The row must come from this table's NewT_ShzFudosanKazeiRow or NewRow. A row from
            ' another table, or one already added, is rejected.
            Me.Rows.Add(row)
        End Sub
        ' <summary>
        ' �s��ǉ�
        ' </summary>
        ' <param name="JimushoID">�����R�[�h</param>
        ' <param name="NaibuID">��������R�[�h</param>
        ' <param name="FudosanKazei1A">�s�ŗ�</param>
        ' <param name="FudosanKazei1B">�s�ŗ�</param>
        ' <param name="FudosanKazei1C">�s�ŗ�</param>
        ' <param name="FudosanKazei2A">�s�ŗ�</param>
        ' <param name="FudosanKazei2B">�s�ŗ�</param>
        ' <param name="FudosanKazei2C">�s�ŗ�</param>
        ' <param name="FudosanKazeiName3">�s�ŗ���</param>
        ' <param name="FudosanKazei3A">�s�ŗ�</param>
        ' <param name="FudosanKazei3B">�s�ŗ�</param>
        ' <param name="FudosanKazei3C">�s�ŗ�</param>
        ' <param name="FudosanKazei4A">�s�ŗ�</param>
        ' <param name="FudosanKazei4B">�s�ŗ�</param>
        ' <param name="FudosanKazei4C">�s�ŗ�</param>
        ' <param name="FudosanKazei5A">�s�ŗ�</param>
        ' <param name="FudosanKazei5B">�s�ŗ�</param>
        ' <param name="FudosanKazei5C">�s�ŗ�</param>
        ' <param name="FudosanKazei6A">�s�ŗ�</param>
        ' <param name="FudosanKazei6B">�s�ŗ�</param>
        ' <param name="FudosanKazei7A">�s�ŗ�</param>
        ' <param name="FudosanKazei7C">�s�ŗ�</param>
        ' <param name="FudosanKazei8A">�s�ŗ�</param>
        ' <param name="FudosanKazei8B">�s�ŗ�</param>
        ' <param name="FudosanKazei9A">�s�ŗ�</param>
        ' <param name="FudosanKazei9B">�s�ŗ�</param>
        ' <param name="FudosanKazei10A">�s�ŗ�</param>
        ' <param name="FudosanKazei10B">�s�ŗ�</param>
        ' <param name="FudosanKazei10C">�s�ŗ�</param>
        ' <param name="FudosanKazei11A">�s�ŗ�</param>
        ' <param name="FudosanKazei11B">�s�ŗ�</param>
        ' <param name="FudosanKazei11C">�s�ŗ�</param>
        ' <param name="FudosanKazeiName12">�s�ŗ���</param>
        ' <param name="FudosanKazei12A">�s�ŗ�</param>
        ' <param name="FudosanKazei12B">�s�ŗ�</param>
        ' <param name="FudosanKazei12C">�s�ŗ�</param>
        ' <param name="FudosanKazei13A">�s�ŗ�</param>
        ' <param name="FudosanKazei13B">�s�ŗ�</param>
        ' <param name="FudosanKazei13C">�s�ŗ�</param>
        ' <param name="FudosanKazei14A">�s�ŗ�</param>
        ' <param name="FudosanKazei14B">�s�ŗ�</param>
        ' <param name="FudosanKazei14C">�s�ŗ�</param>
        ' <param name="FudosanKazei15A">�s�ŗ�</param>
        ' <param name="RowVersion">�����o�[�W����</param>
        ' <param name="LastUpdateUserID">�ŏI�X�V�������[�U�[ID</param>
        ' <param name="LastUpdateTime">�ŏI�X�V����</param>
        Public Overloads Function AddT_ShzFudosanKazeiRow( _
                ByVal JimushoID As String, _
                ByVal NaibuID As Integer, _
                ByVal FudosanKazei1A As Decimal, _
                ByVal FudosanKazei1B As Decimal, _
                ByVal FudosanKazei1C As Decimal, _
                ByVal FudosanKazei2A As Decimal, _
                ByVal FudosanKazei2B As Decimal, _
                ByVal FudosanKazei2C As Decimal, _
                ByVal FudosanKazeiName3 As String, _
                ByVal FudosanKazei3A As Decimal, _
                ByVal FudosanKazei3B As Decimal, _
                ByVal FudosanKazei3C As Decimal, _
                ByVal FudosanKazei4A As Decimal, _
                ByVal FudosanKazei4B As Decimal, _
                ByVal FudosanKazei4C As Decimal, _
                ByVal FudosanKazei5A As Decimal, _
                ByVal FudosanKazei5B As Decimal, _
                ByVal FudosanKazei5C As Decimal, _
                ByVal FudosanKazei6A As Decimal, _
                ByVal FudosanKazei6B As Decimal, _
                ByVal FudosanKazei7A As Decimal, _
                ByVal FudosanKazei7C As Decimal, _
                ByVal FudosanKazei8A As Decimal, _
                ByVal FudosanKazei8B As Decimal, _
                ByVal FudosanKazei9A As Decimal, _
                ByVal FudosanKazei9B As Decimal, _
                ByVal FudosanKazei10A As Decimal, _
                ByVal FudosanKazei10B As Decimal, _
                ByVal FudosanKazei10C As Decimal, _
                ByVal FudosanKazei11A As Decimal, _
                ByVal FudosanKazei11B As Decimal, _
                ByVal FudosanKazei11C As Decimal, _
                ByVal FudosanKazeiName12 As String, _
                ByVal FudosanKazei12A As Decimal, _
                ByVal FudosanKazei12B As Decimal, _
                ByVal FudosanKazei12C As Decimal, _
                ByVal FudosanKazei13A As Decimal, _
                ByVal FudosanKazei13B As Decimal, _
                ByVal FudosanKazei13C As Decimal, _
                ByVal FudosanKazei14A As Decimal, _
                ByVal FudosanKazei14B As Decimal, _
                ByVal FudosanKazei14C As Decimal, _
                ByVal FudosanKazei15A As Decimal, _
                ByVal RowVersion As Byte(), _
                ByVal LastUpdateUserID As String, _
                ByVal LastUpdateTime As Date) As T_ShzFudosanKazeiRow
            ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
            ' succeeds.
            Dim rowT_ShzFudosanKazeiRow As T_ShzFudosanKazeiRow = CType(Me.NewRow, T_ShzFudosanKazeiRow)

            ' The array order must match the column order built in InitClass, which is 46 values
            ' from JimushoID through LastUpdateTime. A column added, removed or moved there must
            ' change here at the same position, or values land in the wrong columns.
            rowT_ShzFudosanKazeiRow.ItemArray = New Object() {JimushoID, _
                        NaibuID, _
                        FudosanKazei1A, _
                        FudosanKazei1B, _
                        FudosanKazei1C, _
                        FudosanKazei2A, _
                        FudosanKazei2B, _
                        FudosanKazei2C, _
                        FudosanKazeiName3, _
                        FudosanKazei3A, _
                        FudosanKazei3B, _
                        FudosanKazei3C, _
                        FudosanKazei4A, _
                        FudosanKazei4B, _
                        FudosanKazei4C, _
                        FudosanKazei5A, _
                        FudosanKazei5B, _
                        FudosanKazei5C, _
                        FudosanKazei6A, _
                        FudosanKazei6B, _
                        FudosanKazei7A, _
                        FudosanKazei7C, _
                        FudosanKazei8A, _
                        FudosanKazei8B, _
                        FudosanKazei9A, _
                        FudosanKazei9B, _
                        FudosanKazei10A, _
                        FudosanKazei10B, _
                        FudosanKazei10C, _
                        FudosanKazei11A, _
                        FudosanKazei11B, _
                        FudosanKazei11C, _
                        FudosanKazeiName12, _
                        FudosanKazei12A, _
                        FudosanKazei12B, _
                        FudosanKazei12C, _
                        FudosanKazei13A, _
                        FudosanKazei13B, _
                        FudosanKazei13C, _
                        FudosanKazei14A, _
                        FudosanKazei14B, _
                        FudosanKazei14C, _
                        FudosanKazei15A, _
                        RowVersion, _
                        LastUpdateUserID, _
                        LastUpdateTime}

            ' The key and uniqueness checks run here, after all values are set. A duplicate
            ' JimushoID/NaibuID pair throws at this point and the row is not added.
            Me.Rows.Add(rowT_ShzFudosanKazeiRow)

            ' The returned row is attached to this table with RowState Added until AcceptChanges
            ' runs. For example, after a call with JimushoID "A01" and NaibuID 1,
            ' FindByJimushoIDNaibuID("A01", 1) returns this same row object.
            Return rowT_ShzFudosanKazeiRow
        End Function
#End Region

#Region "�s����"
        ' <summary>
        ' �s����
        ' </summary>
        ' <param name="JimushoID">�����R�[�h</param>
        ' <param name="NaibuID">��������R�[�h</param>
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzFudosanKazeiRow
            ' The values must be given in key column order, JimushoID first and then NaibuID. The
            ' result is Nothing when no row matches, and the CType passes that Nothing through.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}), T_ShzFudosanKazeiRow)
        End Function
#End Region

#Region "Enumeration"
        ' <summary>
        ' �񋓉\�̃C���X�^���X���X�b�v
        ' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumeration yields every row in Rows, including rows marked Deleted.
            Return Me.Rows.GetEnumerator
        End Function
#End Region

#Region "Clone"
        ' <summary>
        ' DataRowCollect���̂��ׂĂ̋L�^���A�V����DataTable���ɃR�s�[
        ' </summary>
        Public Overrides Function Clone() As DataTable
            ' InitVars rebinds the clone's column fields by name to the clone's own columns.
            ' Without it, the clone's typed accessors would not be bound to its columns.
            Dim cln As T_ShzFudosanKazeiDataTable = CType(MyBase.Clone, T_ShzFudosanKazeiDataTable)

            Call cln.InitVars()

            ' The clone is a typed table with the same columns, constraints and settings but no
            ' rows, because DataTable.Clone copies structure only.
            Return cln
        End Function


        ''' <summary>
        ''' The base Clone builds its copy through this method, so the clone is a typed table rather
        ''' than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            ' The parameterless constructor runs InitClass, so the instance is already a
            ' T_ShzFudosanKazeiDataTable named T_ShzFudosanKazei when the base Clone receives it.
            Return New T_ShzFudosanKazeiDataTable()
        End Function


        ''' <summary>
        ''' Columns are looked up by name. A column missing from a loaded schema leaves its field
        ''' Nothing, and the matching typed property then throws a NullReferenceException when it
        ''' reads ColumnName.
        ''' </summary>
        Friend Sub InitVars()
            ' The DataColumnCollection indexer returns Nothing rather than throwing when no column
            ' has the given name, so this sequence runs to the end even on a partial schema.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFudosanKazei1A = MyBase.Columns("FudosanKazei1A")
            Me.columnFudosanKazei1B = MyBase.Columns("FudosanKazei1B")
            Me.columnFudosanKazei1C = MyBase.Columns("FudosanKazei1C")
            Me.columnFudosanKazei2A = MyBase.Columns("FudosanKazei2A")
            Me.columnFudosanKazei2B = MyBase.Columns("FudosanKazei2B")
            Me.columnFudosanKazei2C = MyBase.Columns("FudosanKazei2C")
            Me.columnFudosanKazeiName3 = MyBase.Columns("FudosanKazeiName3")
            Me.columnFudosanKazei3A = MyBase.Columns("FudosanKazei3A")
            Me.columnFudosanKazei3B = MyBase.Columns("FudosanKazei3B")
            Me.columnFudosanKazei3C = MyBase.Columns("FudosanKazei3C")
            Me.columnFudosanKazei4A = MyBase.Columns("FudosanKazei4A")
            Me.columnFudosanKazei4B = MyBase.Columns("FudosanKazei4B")
            Me.columnFudosanKazei4C = MyBase.Columns("FudosanKazei4C")
            Me.columnFudosanKazei5A = MyBase.Columns("FudosanKazei5A")
            Me.columnFudosanKazei5B = MyBase.Columns("FudosanKazei5B")
            Me.columnFudosanKazei5C = MyBase.Columns("FudosanKazei5C")
            Me.columnFudosanKazei6A = MyBase.Columns("FudosanKazei6A")
            Me.columnFudosanKazei6B = MyBase.Columns("FudosanKazei6B")
            Me.columnFudosanKazei7A = MyBase.Columns("FudosanKazei7A")
            Me.columnFudosanKazei7C = MyBase.Columns("FudosanKazei7C")
            Me.columnFudosanKazei8A = MyBase.Columns("FudosanKazei8A")
            Me.columnFudosanKazei8B = MyBase.Columns("FudosanKazei8B")
            Me.columnFudosanKazei9A = MyBase.Columns("FudosanKazei9A")
            Me.columnFudosanKazei9B = MyBase.Columns("FudosanKazei9B")
            Me.columnFudosanKazei10A = MyBase.Columns("FudosanKazei10A")
            Me.columnFudosanKazei10B = MyBase.Columns("FudosanKazei10B")
            Me.columnFudosanKazei10C = MyBase.Columns("FudosanKazei10C")
            Me.columnFudosanKazei11A = MyBase.Columns("FudosanKazei11A")
            Me.columnFudosanKazei11B = MyBase.Columns("FudosanKazei11B")
            Me.columnFudosanKazei11C = MyBase.Columns("FudosanKazei11C")
            Me.columnFudosanKazeiName12 = MyBase.Columns("FudosanKazeiName12")
            Me.columnFudosanKazei12A = MyBase.Columns("FudosanKazei12A")
            Me.columnFudosanKazei12B = MyBase.Columns("FudosanKazei12B")
            Me.columnFudosanKazei12C = MyBase.Columns("FudosanKazei12C")
            Me.columnFudosanKazei13A = MyBase.Columns("FudosanKazei13A")
            Me.columnFudosanKazei13B = MyBase.Columns("FudosanKazei13B")
            Me.columnFudosanKazei13C = MyBase.Columns("FudosanKazei13C")
            Me.columnFudosanKazei14A = MyBase.Columns("FudosanKazei14A")
            Me.columnFudosanKazei14B = MyBase.Columns("FudosanKazei14B")
            Me.columnFudosanKazei14C = MyBase.Columns("FudosanKazei14C")
            Me.columnFudosanKazei15A = MyBase.Columns("FudosanKazei15A")
            ' RowVersion, LastUpdateUserID and LastUpdateTime are bound last, the same place they
            ' hold in the InitClass column order. InitVars itself depends only on the names, not
            ' on the order.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub


        ''' <summary>
        ''' InitClass defines the table's fixed schema and runs only from the parameterless
        ''' constructor. The Add order sets each column's ordinal: JimushoID is 0, NaibuID is 1,
        ''' FudosanKazei1A is 2, and so on through LastUpdateTime at 45.
        ''' </summary>
        Private Sub InitClass()
            ' The Nothing expression makes this a plain stored column rather than a computed one.
            ' MappingType.Element writes the column as a child element in XML output.
            Me.columnJimushoID = New DataColumn("JimushoID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)

            ' NaibuID is an Int32 column. The Integer passed to AddT_ShzFudosanKazeiRow or to the
            ' NaibuID setter is stored in it without conversion.
            Me.columnNaibuID = New DataColumn("NaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)

            ' The amount columns keep the DataColumn defaults: AllowDBNull is True and
            ' DefaultValue is DBNull. A row from NewRow therefore starts with DBNull in each
            ' amount until a value is set.
            Me.columnFudosanKazei1A = New DataColumn("FudosanKazei1A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei1A)

            Me.columnFudosanKazei1B = New DataColumn("FudosanKazei1B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei1B)

            Me.columnFudosanKazei1C = New DataColumn("FudosanKazei1C", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei1C)

            Me.columnFudosanKazei2A = New DataColumn("FudosanKazei2A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei2A)

            Me.columnFudosanKazei2B = New DataColumn("FudosanKazei2B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei2B)

            Me.columnFudosanKazei2C = New DataColumn("FudosanKazei2C", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei2C)

            ' FudosanKazeiName3 is a String column placed between FudosanKazei2C and
            ' FudosanKazei3A, at ordinal 8. The ItemArray in AddT_ShzFudosanKazeiRow puts the name
            ' value at that same index.
            Me.columnFudosanKazeiName3 = New DataColumn("FudosanKazeiName3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazeiName3)

            Me.columnFudosanKazei3A = New DataColumn("FudosanKazei3A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3A)

            Me.columnFudosanKazei3B = New DataColumn("FudosanKazei3B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3B)

            Me.columnFudosanKazei3C = New DataColumn("FudosanKazei3C", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3C)

            Me.columnFudosanKazei4A = New DataColumn("FudosanKazei4A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4A)

            Me.columnFudosanKazei4B = New DataColumn("FudosanKazei4B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4B)

            Me.columnFudosanKazei4C = New DataColumn("FudosanKazei4C", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4C)

            Me.columnFudosanKazei5A = New DataColumn("FudosanKazei5A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5A)

            Me.columnFudosanKazei5B = New DataColumn("FudosanKazei5B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5B)

            Me.columnFudosanKazei5C = New DataColumn("FudosanKazei5C", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5C)

            Me.columnFudosanKazei6A = New DataColumn("FudosanKazei6A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei6A)

            Me.columnFudosanKazei6B = New DataColumn("FudosanKazei6B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei6B)

            Me.columnFudosanKazei7A = New DataColumn("FudosanKazei7A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei7A)

            ' FudosanKazei7C directly follows FudosanKazei7A in the column order, at ordinal 21.
            ' The parameter list of AddT_ShzFudosanKazeiRow has the same sequence.
            Me.columnFudosanKazei7C = New DataColumn("FudosanKazei7C", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei7C)

            Me.columnFudosanKazei8A = New DataColumn("FudosanKazei8A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei8A)

            Me.columnFudosanKazei8B = New DataColumn("FudosanKazei8B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei8B)

            Me.columnFudosanKazei9A = New DataColumn("FudosanKazei9A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei9A)

            Me.columnFudosanKazei9B = New DataColumn("FudosanKazei9B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei9B)

            Me.columnFudosanKazei10A = New DataColumn("FudosanKazei10A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10A)

            Me.columnFudosanKazei10B = New DataColumn("FudosanKazei10B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10B)

            Me.columnFudosanKazei10C = New DataColumn("FudosanKazei10C", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10C)

            Me.columnFudosanKazei11A = New DataColumn("FudosanKazei11A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11A)

            Me.columnFudosanKazei11B = New DataColumn("FudosanKazei11B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11B)

            Me.columnFudosanKazei11C = New DataColumn("FudosanKazei11C", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11C)

            ' FudosanKazeiName12 is the second String column among the amounts, at ordinal 32.
            Me.columnFudosanKazeiName12 = New DataColumn("FudosanKazeiName12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazeiName12)

            Me.columnFudosanKazei12A = New DataColumn("FudosanKazei12A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12A)

            Me.columnFudosanKazei12B = New DataColumn("FudosanKazei12B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12B)

            Me.columnFudosanKazei12C = New DataColumn("FudosanKazei12C", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12C)

            Me.columnFudosanKazei13A = New DataColumn("FudosanKazei13A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13A)

            Me.columnFudosanKazei13B = New DataColumn("FudosanKazei13B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13B)

            Me.columnFudosanKazei13C = New DataColumn("FudosanKazei13C", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13C)

            Me.columnFudosanKazei14A = New DataColumn("FudosanKazei14A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14A)

            Me.columnFudosanKazei14B = New DataColumn("FudosanKazei14B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14B)

            Me.columnFudosanKazei14C = New DataColumn("FudosanKazei14C", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14C)

            ' FudosanKazei15A is the last Decimal amount column, at ordinal 42.
            Me.columnFudosanKazei15A = New DataColumn("FudosanKazei15A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei15A)

            ' RowVersion is stored as a byte array, and the typed getter returns it as Byte() with
            ' no conversion.
            Me.columnRowVersion = New DataColumn("RowVersion", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)

            ' LastUpdateUserID is a String column and, like the other non-key columns, accepts
            ' DBNull.
            Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)

            ' LastUpdateTime is the final column, at ordinal 45, and it is typed DateTime.
            Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)

            ' The True argument makes JimushoID plus NaibuID the primary key. Rows.Find depends on
            ' this key, and a second row with the same pair throws a ConstraintException on
            ' Rows.Add while constraints are enforced.
            Me.Constraints.Add(New UniqueConstraint("ShzFudosanKazeiDataKey1", New DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, True))

            ' Both key columns reject null, so a row cannot be added until JimushoID and NaibuID
            ' are set.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
        End Sub
#End Region

#Region "NewT_ShzFudosanKazeiRow"
        ' <summary>
        ' �I�u�W�F�N�g���쐬����
        ' </summary>
        Public Function NewT_ShzFudosanKazeiRow() As T_ShzFudosanKazeiRow
            ' The new row is detached. It has this table's schema, but it is not in Rows until
            ' AddT_ShzFudosanKazeiRow or Rows.Add runs. Set JimushoID and NaibuID before adding
            ' it, since both reject DBNull.
            Return CType(Me.NewRow, T_ShzFudosanKazeiRow)
        End Function
#End Region

#Region "NewRowFromBuilder"
        ' <summary>
        ' �V�����I�u�W�F�N�g���쐬
        ' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates is built here. The typed-row casts in NewRow callers,
            ' Item and the event overrides rely on this.
            Return New T_ShzFudosanKazeiRow(builder)
        End Function
#End Region

#Region "GetRowType"
        ' <summary>
        ' �s�̌^���擾����
        ' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' This reports the typed row class, so that DataTable creates and exposes rows of that
            ' type.
            Return GetType(T_ShzFudosanKazeiRow)
        End Function
#End Region

#Region "OnRowChanged"
        ' <summary>
        ' �C�x���g�̔���
        ' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged listeners see the change before the
            ' typed listeners.
            MyBase.OnRowChanged(e)

            ' RowChangedEvent is the backing field VB creates for the event. Checking it first
            ' means the event-args object is built only when a typed handler is attached.
            If (Not (Me.T_ShzFudosanKazeiRowChangedEvent) Is Nothing) Then
                ' Handlers receive this table as the sender, plus the action from the base
                ' arguments. For example, the action is DataRowAction.Add after a row is added, or
                ' DataRowAction.Change after a value is set outside an edit.
                RaiseEvent T_ShzFudosanKazeiRowChanged(Me, New T_ShzFudosanKazeiRowChangeEvent(CType(e.Row, T_ShzFudosanKazeiRow), e.Action))
            End If
        End Sub
        ' <summary>
        ' �C�x���g�̔���
        ' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Here too the base handler runs first, so plain RowChanging listeners see the pending
            ' change before the typed listeners do.
            MyBase.OnRowChanging(e)

            ' The typed Changing event fires before the change is applied. Its arguments carry the
            ' row the change is about to be applied to.
            If (Not (Me.T_ShzFudosanKazeiRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ShzFudosanKazeiRowChanging(Me, New T_ShzFudosanKazeiRowChangeEvent(CType(e.Row, T_ShzFudosanKazeiRow), e.Action))
            End If
        End Sub
        ' <summary>
        ' �C�x���g�̔���
        ' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time Deleted is raised, the row is marked Deleted, and reading its current
            ' values throws.
            MyBase.OnRowDeleted(e)

            ' The typed Deleted event is raised only when a handler is attached, checked through
            ' the backing field as in OnRowChanged.
            If (Not (Me.T_ShzFudosanKazeiRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzFudosanKazeiRowDeleted(Me, New T_ShzFudosanKazeiRowChangeEvent(CType(e.Row, T_ShzFudosanKazeiRow), e.Action))
            End If
        End Sub
        ' <summary>
        ' �C�x���g�̔���
        ' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Deleting is raised before the row is marked Deleted, so handlers can still read its
            ' current values.
            MyBase.OnRowDeleting(e)

            If (Not (Me.T_ShzFudosanKazeiRowDeletingEvent) Is Nothing) Then
                ' Deleting handlers receive the row through the typed arguments, with
                ' DataRowAction.Delete as the action.
                RaiseEvent T_ShzFudosanKazeiRowDeleting(Me, New T_ShzFudosanKazeiRowChangeEvent(CType(e.Row, T_ShzFudosanKazeiRow), e.Action))
            End If
        End Sub
#End Region

#Region "RemoveT_ShzFudosanKazeiRow"
        ' <summary>
        ' �s���폜
        ' </summary>
        ' <param name="row">�폜����s�I�u�W�F�N�g</param>
        Public Sub RemoveT_ShzFudosanKazeiRow(ByVal row As T_ShzFudosanKazeiRow)
            ' Rows.Remove takes the row out completely instead of marking it Deleted, so no
            ' pending delete is left for a later update to send.
            Me.Rows.Remove(row)
        End Sub
#End Region

    End Class

#End Region

#Region "T_ShzFudosanKazeiRow�N���X�|"
    ' <summary>
    ' �s�I�u�W�F�N�g�N���X
    ' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class T_ShzFudosanKazeiRow
        Inherits DataRow

        ''' <summary>
        ''' The row keeps its own reference to the typed table, so each property can reach the
        ''' cached column objects without casting Me.Table on every access.
        ''' </summary>
        Private tableT_ShzFudosanKazei As T_ShzFudosanKazeiDataTable

        ''' <summary>
        ''' The constructor is Friend and needs a DataRowBuilder, which only DataTable's
        ''' row-creation path supplies. Code outside this assembly therefore cannot create a row
        ''' directly.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once. Rows are built only through the table's
            ' NewRowFromBuilder, so the cast always finds a T_ShzFudosanKazeiDataTable.
            Me.tableT_ShzFudosanKazei = CType(Me.Table, T_ShzFudosanKazeiDataTable)
        End Sub


#Region "�v���p�e�B�|"
        ' <summary>
        ' �����R�[�h
        ' </summary>
        ' <remarks>
        ' Key
        ' </remarks>
        Public Property NJimushoID() As Object
            Get
                ' The N properties return the raw stored value, DBNull included. Their setters
                ' accept DBNull.Value to clear a nullable column.
                Return Me(Me.tableT_ShzFudosanKazei.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Setting a value raises the table's column and row change events. On an attached
                ' row in the Unchanged state, the RowState becomes Modified, and on an Added row
                ' it stays Added.
                Me(Me.tableT_ShzFudosanKazei.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property
        ' <summary>
        ' �����R�[�h
        ' </summary>
        ' <remarks>
        ' Key
        ' </remarks>
        Public Property JimushoID() As String
            Get
                ' Unlike the amount getters, the key getters have no catch, so any exception from
                ' the conversion passes through unwrapped.
                Return NullReplace.NStr(Me(Me.tableT_ShzFudosanKazei.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                ' The String setter writes the same column as NJimushoID, so both properties show
                ' the same stored value.
                Me(Me.tableT_ShzFudosanKazei.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property
        ' <summary>
        ' ��������R�[�h
        ' </summary>
        ' <remarks>
        ' Key
        ' </remarks>
        Public Property NNaibuID() As Object
            Get
                ' NNaibuID returns the stored Int32 boxed, or DBNull on a detached row whose
                ' NaibuID has not been set yet.
                Return Me(Me.tableT_ShzFudosanKazei.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property
        ' <summary>
        ' ��������R�[�h
        ' </summary>
        ' <remarks>
        ' Key
        ' </remarks>
        Public Property NaibuID() As Integer
            Get
                ' The conversion is left to NullReplace.NInt. How that method treats DBNull
                ' decides what this getter returns on a detached row without a NaibuID.
                Return NullReplace.NInt(Me(Me.tableT_ShzFudosanKazei.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                ' Assigning a key value that another row already uses throws a ConstraintException
                ' while constraints are enforced.
                Me(Me.tableT_ShzFudosanKazei.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Reading this property on a Deleted row throws a DeletedRowInaccessibleException, which
        ''' no property here catches. Check RowState before reading a row that may have been
        ''' deleted.
        ''' </summary>
        Public Property NFudosanKazei1A() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei1AColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei1AColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Each amount has two views: this Decimal property, and the N-prefixed Object property
        ''' above it that also exposes DBNull.
        ''' </summary>
        Public Property FudosanKazei1A() As Decimal
            Get
                Try
                    ' An InvalidCastException from reading the stored value is rethrown as a
                    ' StrongTypingException, with the original kept as the inner exception. Check
                    ' IsFudosanKazei1ANull first when the column can be null.
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei1AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal is stored as given, with no rounding in this code. For example,
                ' 1234.5 is stored as 1234.5 and is read back unchanged through NFudosanKazei1A.
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei1AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei1B() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei1BColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei1BColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' Only InvalidCastException is wrapped. Any other exception from reading the value, such
        ''' as a DeletedRowInaccessibleException, passes through unchanged.
        ''' </summary>
        Public Property FudosanKazei1B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei1BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei1BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei1C() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei1CColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei1CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei1C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei1CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei1CColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' From FudosanKazei2A on, the amount pairs repeat the 1A pattern, and only the column
        ''' accessor changes. A new amount column needs a field, InitClass and InitVars entries, a
        ''' column accessor, both properties, an Is/Set Null pair, and a parameter with a matching
        ''' ItemArray position.
        ''' </summary>
        Public Property NFudosanKazei2A() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei2AColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei2AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei2A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei2AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei2AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei2B() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei2BColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei2BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei2B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei2BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei2BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei2C() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei2CColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei2CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei2C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei2CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei2CColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NFudosanKazeiName3 reads the String column as Object, so a null name comes back as
        ''' DBNull.Value rather than Nothing.
        ''' </summary>
        Public Property NFudosanKazeiName3() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazeiName3Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazeiName3Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' The two name columns follow the same pattern as the amounts, but return String through
        ''' NStr.
        ''' </summary>
        Public Property FudosanKazeiName3() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_ShzFudosanKazei.FudosanKazeiName3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazeiName3Column.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei3A() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei3AColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei3AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei3A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei3AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei3AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei3B() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei3BColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei3BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei3B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei3BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei3BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei3C() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei3CColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei3CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei3C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei3CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei3CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei4A() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei4AColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei4AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei4A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei4AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei4AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei4B() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei4BColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei4BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei4B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei4BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei4BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei4C() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei4CColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei4CColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' A StrongTypingException thrown here carries the original InvalidCastException as its
        ''' InnerException, which shows that the stored value could not be converted.
        ''' </summary>
        Public Property FudosanKazei4C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei4CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei4CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei5A() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei5AColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei5AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei5A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei5AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei5AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei5B() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei5BColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei5BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei5B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei5BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei5BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei5C() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei5CColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei5CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei5C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei5CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei5CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei6A() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei6AColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei6AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei6A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei6AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei6AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei6B() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei6BColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei6BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei6B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei6BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei6BColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NFudosanKazei7A and the FudosanKazei7C pair below follow the same pattern. The two
        ''' columns sit at ordinals 20 and 21.
        ''' </summary>
        Public Property NFudosanKazei7A() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei7AColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei7AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei7A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei7AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei7AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei7C() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei7CColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei7CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei7C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei7CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei7CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei8A() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei8AColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei8AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei8A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei8AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei8AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei8B() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei8BColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei8BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei8B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei8BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei8BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei9A() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei9AColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei9AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei9A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei9AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei9AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei9B() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei9BColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei9BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei9B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei9BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei9BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei10A() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei10AColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei10AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei10A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei10AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei10AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei10B() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei10BColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei10BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei10B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei10BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei10BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei10C() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei10CColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei10CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei10C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei10CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei10CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei11A() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei11AColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei11AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei11A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei11AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei11AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei11B() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei11BColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei11BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei11B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei11BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei11BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei11C() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei11CColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei11CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei11C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei11CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei11CColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' NFudosanKazeiName12 is the Object view of the second name column, the one at ordinal 32.
        ''' </summary>
        Public Property NFudosanKazeiName12() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazeiName12Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazeiName12Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' FudosanKazeiName12 converts through NullReplace.NStr inside the same
        ''' InvalidCastException wrapper as the amounts.
        ''' </summary>
        Public Property FudosanKazeiName12() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_ShzFudosanKazei.FudosanKazeiName12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazeiName12Column.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei12A() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei12AColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei12AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei12A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei12AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei12AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei12B() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei12BColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei12BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei12B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei12BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei12BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei12C() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei12CColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei12CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei12C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei12CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei12CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei13A() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei13AColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei13AColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' FudosanKazei13A reads through NullReplace.NDec and writes the Decimal directly, the same
        ''' as FudosanKazei1A.
        ''' </summary>
        Public Property FudosanKazei13A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei13AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei13AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei13B() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei13BColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei13BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei13B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei13BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei13BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei13C() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei13CColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei13CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei13C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei13CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei13CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei14A() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei14AColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei14AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei14A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei14AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei14AColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei14B() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei14BColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei14BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei14B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei14BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei14BColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei14C() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei14CColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei14CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property FudosanKazei14C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei14CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei14CColumn.ColumnName) = Value
            End Set
        End Property
        Public Property NFudosanKazei15A() As Object
            Get
                Return Me(Me.tableT_ShzFudosanKazei.FudosanKazei15AColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei15AColumn.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' FudosanKazei15A is the last Decimal pair. The properties after it cover RowVersion,
        ''' LastUpdateUserID and LastUpdateTime, and of these only LastUpdateUserID converts through
        ''' NullReplace.
        ''' </summary>
        Public Property FudosanKazei15A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzFudosanKazei.FudosanKazei15AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzFudosanKazei.FudosanKazei15AColumn.ColumnName) = Value
            End Set
        End Property
        ' <summary>
        ' �����o�[�W����
        ' </summary>
        Public Property NRowVersion() As Object
            Get
                ' NRowVersion returns the stored Byte() as Object, or DBNull when no version has
                ' been set. Test for DBNull before casting the result.
                Return Me(Me.tableT_ShzFudosanKazei.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Assigning DBNull.Value here clears RowVersion, the same as SetRowVersionNull.
                Me(Me.tableT_ShzFudosanKazei.RowVersionColumn.ColumnName) = Value
            End Set
        End Property
        ' <summary>
        ' �����o�[�W����
        ' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try
                    ' A DBNull value makes CType throw an InvalidCastException, which is rethrown
                    ' as a StrongTypingException. Check IsRowVersionNull before reading.
                    Return CType(Me(Me.tableT_ShzFudosanKazei.RowVersionColumn.ColumnName), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Byte())
                ' The typed setter writes a Byte() to the RowVersion column. SetRowVersionNull is
                ' the typed way back to DBNull.
                Me(Me.tableT_ShzFudosanKazei.RowVersionColumn.ColumnName) = Value
            End Set
        End Property
        ' <summary>
        ' �ŏI�X�V�������[�U�[ID
        ' </summary>
        Public Property NLastUpdateUserID() As Object
            Get
                ' NLastUpdateUserID returns DBNull.Value until a user ID has been written.
                Return Me(Me.tableT_ShzFudosanKazei.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property
        ' <summary>
        ' �ŏI�X�V�������[�U�[ID
        ' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try
                    ' A DBNull LastUpdateUserID reaches NullReplace.NStr rather than a direct
                    ' cast, unlike RowVersion and LastUpdateTime.
                    Return NullReplace.NStr(Me(Me.tableT_ShzFudosanKazei.LastUpdateUserIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableT_ShzFudosanKazei.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property
        ' <summary>
        ' �ŏI�X�V����
        ' </summary>
        Public Property NLastUpdateTime() As Object
            Get
                ' NLastUpdateTime returns a boxed DateTime or DBNull.
                Return Me(Me.tableT_ShzFudosanKazei.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzFudosanKazei.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property
        ' <summary>
        ' �ŏI�X�V����
        ' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try
                    ' Reading LastUpdateTime while it is null fails the same way, so check
                    ' IsLastUpdateTimeNull first.
                    Return CType(Me(Me.tableT_ShzFudosanKazei.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                ' To clear LastUpdateTime, use SetLastUpdateTimeNull or assign DBNull.Value
                ' through NLastUpdateTime. This setter only accepts a Date.
                Me(Me.tableT_ShzFudosanKazei.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property
#End Region

#Region "Is�� (True/False)"
        ''' <summary>
        ''' IsNull takes the column name here, the same way the properties address the column. For
        ''' example, it returns True on a new row from NewT_ShzFudosanKazeiRow, because the amount
        ''' columns default to DBNull.
        ''' </summary>
        Public Function IsFudosanKazei1ANull() As Boolean
            ' Every non-key column has an Is...Null and Set...Null pair like this one. The key
            ' columns have none, because they do not allow null.
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei1AColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei1ANull()
            ' Writing DBNull marks the value as absent. Afterward, the typed getter may fail,
            ' while the N property returns DBNull.
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei1AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei1BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei1BColumn.ColumnName)
        End Function
        ''' <summary>
        ''' A Set...Null call raises the same change events as a normal assignment, and it marks an
        ''' Unchanged row Modified.
        ''' </summary>
        Public Sub SetFudosanKazei1BNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei1BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei1CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei1CColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei1CNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei1CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei2ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei2AColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei2ANull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei2AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei2BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei2BColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei2BNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei2BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei2CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei2CColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei2CNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei2CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' IsFudosanKazeiName3Null tells a DBNull name apart from any stored String value.
        ''' </summary>
        Public Function IsFudosanKazeiName3Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazeiName3Column.ColumnName)
        End Function
        Public Sub SetFudosanKazeiName3Null()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazeiName3Column.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei3ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei3AColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei3ANull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei3AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei3BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei3BColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei3BNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei3BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei3CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei3CColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei3CNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei3CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei4ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei4AColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei4ANull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei4AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei4BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei4BColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei4BNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei4BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei4CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei4CColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei4CNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei4CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei5ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei5AColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei5ANull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei5AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei5BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei5BColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei5BNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei5BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei5CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei5CColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei5CNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei5CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei6ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei6AColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei6ANull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei6AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei6BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei6BColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei6BNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei6BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei7ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei7AColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei7ANull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei7AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ''' <summary>
        ''' IsFudosanKazei7CNull follows the same pattern for the column at ordinal 21.
        ''' </summary>
        Public Function IsFudosanKazei7CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei7CColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei7CNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei7CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei8ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei8AColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei8ANull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei8AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei8BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei8BColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei8BNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei8BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei9ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei9AColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei9ANull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei9AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei9BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei9BColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei9BNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei9BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei10ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei10AColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei10ANull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei10AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei10BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei10BColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei10BNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei10BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei10CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei10CColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei10CNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei10CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei11ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei11AColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei11ANull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei11AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei11BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei11BColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei11BNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei11BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei11CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei11CColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei11CNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei11CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazeiName12Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazeiName12Column.ColumnName)
        End Function
        Public Sub SetFudosanKazeiName12Null()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazeiName12Column.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei12ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei12AColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei12ANull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei12AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei12BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei12BColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei12BNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei12BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei12CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei12CColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei12CNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei12CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei13ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei13AColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei13ANull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei13AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei13BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei13BColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei13BNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei13BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei13CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei13CColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei13CNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei13CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei14ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei14AColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei14ANull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei14AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei14BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei14BColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei14BNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei14BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei14CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei14CColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei14CNull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei14CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        Public Function IsFudosanKazei15ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.FudosanKazei15AColumn.ColumnName)
        End Function
        Public Sub SetFudosanKazei15ANull()
            Me(Me.tableT_ShzFudosanKazei.FudosanKazei15AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ' <summary>
        ' �����o�[�W����
        ' </summary>
        Public Function IsRowVersionNull() As Boolean
            ' IsRowVersionNull guards the RowVersion getter, whose CType fails on DBNull.
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.RowVersionColumn.ColumnName)
        End Function
        ' <summary>
        ' �����o�[�W����
        ' </summary>
        Public Sub SetRowVersionNull()
            ' SetRowVersionNull writes DBNull into RowVersion. NRowVersion then returns
            ' DBNull.Value.
            Me(Me.tableT_ShzFudosanKazei.RowVersionColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ' <summary>
        ' �ŏI�X�V�������[�U�[ID
        ' </summary>
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.LastUpdateUserIDColumn.ColumnName)
        End Function
        ' <summary>
        ' �ŏI�X�V�������[�U�[ID
        ' </summary>
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzFudosanKazei.LastUpdateUserIDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        ' <summary>
        ' �ŏI�X�V����
        ' </summary>
        Public Function IsLastUpdateTimeNull() As Boolean
            ' IsLastUpdateTimeNull guards the LastUpdateTime getter in the same way.
            Return Me.IsNull(Me.tableT_ShzFudosanKazei.LastUpdateTimeColumn.ColumnName)
        End Function
        ' <summary>
        ' �ŏI�X�V����
        ' </summary>
        Public Sub SetLastUpdateTimeNull()
            ' After SetLastUpdateTimeNull, the LastUpdateTime getter throws a
            ' StrongTypingException until a Date is set again.
            Me(Me.tableT_ShzFudosanKazei.LastUpdateTimeColumn.ColumnName) = System.Convert.DBNull
        End Sub
#End Region

    End Class

#End Region

#Region "T_ShzFudosanKazeiRowChangeEvent�N���X�|"
    ' <summary>
    ' �s�ύX�C�x���g�Ŏ擾����s�I�u�W�F�N�g
    ' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class T_ShzFudosanKazeiRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' This is the row the change applies to. For a Deleted event, its current values can no
        ''' longer be read.
        ''' </summary>
        Private eventRow As T_ShzFudosanKazeiRow
        ''' <summary>
        ''' This is the DataRowAction copied from DataTable's own arguments, such as Add, Change,
        ''' Delete or Commit.
        ''' </summary>
        Private eventAction As DataRowAction

        ''' <summary>
        ''' The arguments keep the row reference and the DataRowAction reported by DataTable for the
        ''' change.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzFudosanKazeiRow, ByVal action As DataRowAction)
            MyBase.New()

            ' The arguments hold a reference to the live row rather than a snapshot, so values
            ' read later through Row reflect any later changes.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ' <summary>
        ' T_ShzFudosanKazeiRow
        ' </summary>
        Public ReadOnly Property Row() As T_ShzFudosanKazeiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ' <summary>
        ' action
        ' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ' <summary>
    ' �s�̃T�u�N���X�����C�x���g�̔���
    ' </summary>
    ' <param name="sender">�V�[�o�[</param>
    ' <param name="e">�C�x���g���</param>
    Public Delegate Sub T_ShzFudosanKazeiRowChangeEventHandler( _
        ByVal sender As Object, _
        ByVal e As T_ShzFudosanKazeiRowChangeEvent)

#End Region

End Class
