Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ShzVR051Fhyo6xData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ShzVR051Fhyo6xData
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The set holds one table, T_ShzVR051Fhyo6x, whose rows are keyed by the pair JimushoID and
    ''' NaibuID. TypeDataSetId is assigned as DataSetName in InitClass, and the XmlRoot attribute
    ''' uses the same literal, so changing one without the other splits the root name from the set
    ''' name.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzVR051Fhyo6xData"

    ''' <summary>
    ''' InitClass binds this field for a new set, and InitVars binds it after a load, clone or table
    ''' removal. It is Nothing whenever no table of that name is present, so callers of the typed
    ''' property must allow for Nothing.
    ''' </summary>
    Private tableT_ShzVR051Fhyo6x As T_ShzVR051Fhyo6xDataTable

    ''' <summary>
    ''' This mode lives in a field of this class rather than in the base class, which is why Clone
    ''' copies it by hand. It starts at IncludeSchema: serialized data carries its schema, and the
    ''' receiving side rebuilds the typed table from that schema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds an empty set whose typed table is already in place, so the T_ShzVR051Fhyo6x property
    ''' is non-Nothing right after construction. GetTypedDataSetSchema and GetTypedTableSchema each
    ''' create an instance this way only to read its namespace and schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' The base constructor leaves Tables and Relations empty. InitClass below fills Tables
        ' with the one typed table.
        MyBase.New
        ' BeginInit and EndInit bracket the schema build, so the set counts as initializing while
        ' InitClass adds the table and sets its properties.
        Me.BeginInit
        ' InitClass sets the set name, prefix, constraint and case settings, then adds the table.
        ' The table's own constructor has already built its 35 columns and the two-column primary
        ' key at that point.
        Me.InitClass
        ' The handlers are attached only after InitClass has added the table, so that addition
        ' never reaches SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Tables and Relations share one handler instance, so a removal from either collection
        ' triggers the same rebind of the typed field.
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        ' A relation removal also rebinds, although InitVars only looks at the table. The extra
        ' call is harmless because the lookup by name finds the same table again.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Deserialization constructor used by the runtime's ISerializable support. It takes one of two
    ''' routes, depending on how the data was written: binary data that the base constructor has
    ''' already restored, or XML data whose schema and rows travel inside info and are rebuilt here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The final False asks the base class not to build the schema itself. This constructor
        ' builds it from the serialized data below, which is why InitClass is not called here.
        MyBase.New(info, context, false)
        ' In the binary form the base constructor has already restored the tables. Only the table
        ' field is looked up here; InitVars(False) leaves the table's column fields as they are.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' After this call the typed property returns the restored table. If the serialized set
            ' held no table of that name, it returns Nothing.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips the XML path. The SchemaChanged handlers are attached on both
            ' paths, so removing the table later in the set's life still clears the typed field.
            Return
        End If
        ' The XML path always needs the schema string stored under "XmlSchema". The rows are
        ' loaded from the same info object afterwards by GetSerializationData, so the schema must
        ' be in place first.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is first read into a plain DataSet. The table found there
        ' can then be re-created as the typed table class before its columns are merged in.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' The temporary DataSet serves only as the source of the table shell, the set-level
            ' settings and the Merge below. It is not kept after the constructor ends.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Reading the schema gives ds its tables, columns and constraints but no rows. If
            ' strSchema is not a readable schema, ReadXmlSchema throws and construction fails
            ' before any setting is copied.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A schema without a table of this name is tolerated. The set is still configured and
            ' merged, and the typed field ends up Nothing.
            If (Not (ds.Tables("T_ShzVR051Fhyo6x")) Is Nothing) Then
                ' The Friend table constructor copies only table-level settings and creates no
                ' columns. The columns arrive with the Merge below, which is why InitVars must
                ' follow Merge and not precede it.
                MyBase.Tables.Add(New T_ShzVR051Fhyo6xDataTable(ds.Tables("T_ShzVR051Fhyo6x")))
            End If
            ' The set-level settings are copied before Merge, so Merge runs under the incoming
            ' locale, case rule and constraint setting.
            Me.DataSetName = ds.DataSetName
            ' Prefix and Namespace are taken from the incoming schema, so XML later written by
            ' this set uses the names the sender used rather than the ones InitClass would have
            ' set.
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' If the sender had EnforceConstraints switched off, the merged rows are not checked
            ' against the table's constraints until it is switched back on.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create every incoming column on the typed table,
            ' which starts with none. This set holds no rows yet, so the preserveChanges flag has
            ' nothing to keep.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars binds the table field and every column field by name. Until it runs, the
            ' column properties of the typed table return Nothing.
            Me.InitVars
        Else
            ' Without IncludeSchema the schema string is read directly into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only now, after the schema exists, so each value lands in a column that
        ' is already defined.
        Me.GetSerializationData(info, context)
        ' The handlers are attached after loading, so none of the schema work above can trigger
        ' InitVars partway through.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' The handlers are attached to the collections that now hold the deserialized table, so a
        ' later removal of that table reaches SchemaChanged.
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup in Tables. The cache follows the table only
    ''' through InitClass, InitVars and removal events, so a table swapped in some other way is not
    ''' seen here until InitVars runs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_ShzVR051Fhyo6x() As T_ShzVR051Fhyo6xDataTable
        Get
            Return Me.tableT_ShzVR051Fhyo6x
        End Get
    End Property

    ''' <summary>
    ''' The value kept here is written out with the set and later reported by
    ''' DetermineSchemaSerializationMode on the reading side, where it picks the branch in the
    ''' deserialization constructor and in ReadXmlSerializable.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Changing the mode affects only later serialization. Data already serialized keeps
            ' whichever mode it was written with.
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows rather than Overrides: code holding the instance as a plain DataSet reaches the base
    ''' property directly and gets the same collection, so only designer serialization sees a
    ''' difference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadowed only to hide the collection from designer serialization. It still returns
            ' the base collection.
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Shadowed for the same reason. InitClass adds no relations, so this collection stays
            ' empty unless a caller adds one.
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Instances built only through this path get no removal handlers, so their typed field changes
    ''' only through explicit InitVars calls.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The base class calls this when it needs the typed schema built on an instance. It
        ' repeats the constructor's build steps but attaches no SchemaChanged handlers.
        Me.BeginInit
        ' InitClass also resets the set name, prefix, constraint setting and serialization mode,
        ' replacing whatever the instance held before.
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The result is declared as DataSet. Callers cast it back to ShzVR051Fhyo6xData to reach the
    ''' typed property, and the cast holds because the base Clone creates an instance of the runtime
    ''' type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' Clone copies structure only and no rows. InitVars binds the clone's fields to the table
        ' and columns the clone actually holds.
        Dim cln As ShzVR051Fhyo6xData = CType(MyBase.Clone,ShzVR051Fhyo6xData)
        ' Rebinding makes the clone's typed property and its column properties refer to the
        ' clone's own table and columns, not to whatever they held after the clone was
        ' constructed.
        cln.InitVars
        ' The mode is kept in a private field of this class, so it is copied explicitly.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps component serialization from writing out the Tables collection,
        ' since InitClass rebuilds the schema.
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning False likewise keeps the Relations collection out of component serialization.
        Return false
    End Function

    ''' <summary>
    ''' The base class reaches this through its IXmlSerializable ReadXml. Both branches end in
    ''' InitVars, so the typed property reflects whichever table exists once reading is done.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' This is the path taken when the set is read through IXmlSerializable. The reader is
        ' inspected for an inline schema to choose between rebuilding the schema and reading
        ' against the existing one.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables, relations and rows, so the incoming content
            ' replaces the current content instead of adding to it. InitVars at the end binds the
            ' fields to the new table.
            Me.Reset
            ' A fresh DataSet takes the inline schema and data. This instance is untouched until
            ' the merge, apart from the Reset above.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Data and inline schema are read together into a plain DataSet. They are then moved
            ' over the same way as in the deserialization constructor: wrap the table, copy the
            ' settings, merge, bind.
            ds.ReadXml(reader)
            ' A missing table is tolerated here as well. The set then holds whatever tables the
            ' merge brings, and the typed field ends up Nothing.
            If (Not (ds.Tables("T_ShzVR051Fhyo6x")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzVR051Fhyo6xDataTable(ds.Tables("T_ShzVR051Fhyo6x")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' After Reset this set holds no rows, so every row read from the XML arrives through
            ' this Merge. Its RowState comes with it from the source.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read against the schema already on this
            ' instance. InitVars afterwards binds the fields to whatever table and columns are now
            ' present.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Each call writes the schema afresh from the current structure, so columns or tables added to
    ''' the set after construction appear in the result.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Returns this set's own schema as an XmlSchema object. Both static schema providers
        ' compare and register it.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes the writer emit UTF-8 without an encoding
        ' declaration.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Writing leaves the stream position at the end. Without rewinding, XmlSchema.Read would
        ' find nothing to read.
        stream.Position = 0
        ' With a Nothing validation handler, XmlSchema.Read throws on a schema error instead of
        ' reporting it through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Callers in this file are Clone, SchemaChanged, ReadXmlSerializable and the XML branch of the
    ''' deserialization constructor. Each needs both the table field and the column fields rebound.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' A full rebind: the table field plus every column field of the table.
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Outside InitClass, this is where the typed field is brought back in step with Tables after a
    ''' load, clone or removal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The table is looked up by name, and CType of a missing table yields Nothing. A table of
        ' that name that is a plain DataTable makes this CType throw InvalidCastException.
        Me.tableT_ShzVR051Fhyo6x = CType(MyBase.Tables("T_ShzVR051Fhyo6x"),T_ShzVR051Fhyo6xDataTable)
        ' In this file, initTable is False only on the binary deserialization path.
        If (initTable = true) Then
            ' A set without the table passes through, and only the column binding is skipped.
            ' Callers then see Nothing from the typed property instead of an exception here.
            If (Not (Me.tableT_ShzVR051Fhyo6x) Is Nothing) Then
                ' This is the table's own InitVars, which rebinds all 35 column fields by name.
                Me.tableT_ShzVR051Fhyo6x.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Called from New and from InitializeDerivedDataSet. The deserialization constructor takes its
    ''' schema from the serialized data instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' The set name, prefix and constraint setting are fixed before the table is created and
        ' added.
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' With EnforceConstraints True, the table's primary key is checked on every add and key
        ' edit.
        Me.EnforceConstraints = true
        ' The mode is set through the overridden property, so it lands in the private field and is
        ' copied by Clone.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Creating the table runs the table's InitClass, so the columns and the primary key exist
        ' before the table joins the set.
        Me.tableT_ShzVR051Fhyo6x = New T_ShzVR051Fhyo6xDataTable()
        ' Once the table is added, its Locale and Namespace, which it does not set itself, follow
        ' the set's values.
        MyBase.Tables.Add(Me.tableT_ShzVR051Fhyo6x)
        ' CaseSensitive True applies to the table through the set. The table's own InitClass sets
        ' the same value.
        Me.CaseSensitive = true
    End Sub

    ''' <summary>
    ''' Private is enough here: the component model finds ShouldSerialize methods by reflection on
    ''' the property name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ShzVR051Fhyo6x() As Boolean
        ' Returning False keeps the typed table property out of component serialization.
        Return false
    End Function

    ''' <summary>
    ''' Receives CollectionChanged from both Tables and Relations. The sender and the changed
    ''' element are not examined, only the action.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are handled: after a removal InitVars leaves the field Nothing. Additions
        ' are ignored, so code that adds a table of this name later must call InitVars before the
        ' typed property returns it.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' The XmlSchemaProvider attribute on the class names this method, so XmlSerializer calls it to
    ''' describe the set's XML and to register the set's schema in xs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance is built only to obtain the schema and namespace. It holds no rows.
        Dim ds As ShzVR051Fhyo6xData = New ShzVR051Fhyo6xData()
        ' The returned type is a sequence with one xs:any in the set's namespace. The element
        ' content is described by the set's schema added to xs, not inline in this type.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The schema comes from a live instance, so it matches the columns InitClass defines at
        ' the time of the call.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already holds schemas for this target namespace, each one is compared byte for
        ' byte with this set's schema. An identical one means it is already registered, and the
        ' type is returned without adding a duplicate. A same-namespace schema that differs is
        ' left in place, and this schema is added at the end.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' Two memory streams hold serialized schemas: s1 holds this set's schema and s2 holds
            ' each candidate in turn.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 is written once and reused for every comparison. Only its position is reset
                ' before each byte loop.
                dsSchema.Write(s1)
                ' Only schemas registered under the same target namespace are compared. Schemas
                ' for other namespaces in xs are not examined.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is reused for every candidate schema, so it is truncated before each
                    ' write. Otherwise one candidate's bytes would trail after the next.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' The lengths are compared first, because streams of different length cannot
                    ' match. Example: a 1,204-byte schema against a 1,198-byte candidate skips the
                    ' byte loop and moves on to the next candidate.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each pass reads one byte from each stream. The loop stops at the first
                        ' differing byte or when s1 is exhausted. The positions were reset to 0
                        ' just above, because both writes left them at the end.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Only reaching the end of s1 means every byte matched. Stopping earlier
                        ' means the streams differ at the byte just read.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed on every exit, including the early Return from inside
                ' the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has no schema for the namespace or when no candidate matched exactly.
        xs.Add(dsSchema)
        Return type
    End Function

    ''' <summary>
    ''' Handler type for the four typed row events. The argument carries the typed row and the
    ''' DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_ShzVR051Fhyo6xRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzVR051Fhyo6xRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class T_ShzVR051Fhyo6xDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR051Fhyo6xRow)

        ''' <summary>
        ''' JimushoID, column ordinal 0 and ItemArray index 0, is a String and the first half of the
        ''' primary key. The field caches the DataColumn so accessors need no lookup in Columns.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn

        ''' <summary>
        ''' NaibuID, index 1, is the Integer second half of the key. Together with JimushoID it
        ''' decides uniqueness.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku1A, index 2, is a Decimal. Its Boolean flag Fhyo6Kingaku1AKbn follows at
        ''' index 3.
        ''' </summary>
        Private columnFhyo6Kingaku1A As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku1AKbn, index 3, is a Boolean placed directly after the amount it
        ''' accompanies.
        ''' </summary>
        Private columnFhyo6Kingaku1AKbn As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku1B, index 4, is a Decimal followed by its flag at index 5.
        ''' </summary>
        Private columnFhyo6Kingaku1B As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku1BKbn, index 5, is a Boolean.
        ''' </summary>
        Private columnFhyo6Kingaku1BKbn As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku1C, index 6, is a Decimal. C columns have no flag, so the digit-2 block
        ''' starts at index 7.
        ''' </summary>
        Private columnFhyo6Kingaku1C As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku2A, index 7, is a Decimal. Its flag is at index 8.
        ''' </summary>
        Private columnFhyo6Kingaku2A As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku2AKbn, index 8, is a Boolean.
        ''' </summary>
        Private columnFhyo6Kingaku2AKbn As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku2B, index 9, is a Decimal. Its flag is at index 10.
        ''' </summary>
        Private columnFhyo6Kingaku2B As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku2BKbn, index 10, is a Boolean.
        ''' </summary>
        Private columnFhyo6Kingaku2BKbn As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku2C, index 11, is a Decimal and closes the five-column digit-2 block.
        ''' </summary>
        Private columnFhyo6Kingaku2C As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku3A, index 12, is a Decimal. Its flag is at index 13.
        ''' </summary>
        Private columnFhyo6Kingaku3A As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku3AKbn, index 13, is a Boolean.
        ''' </summary>
        Private columnFhyo6Kingaku3AKbn As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku3B, index 14, is a Decimal. Its flag is at index 15.
        ''' </summary>
        Private columnFhyo6Kingaku3B As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku3BKbn, index 15, is the last of the six Boolean flag columns.
        ''' </summary>
        Private columnFhyo6Kingaku3BKbn As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku3C, index 16, is a Decimal. From digit 4 on there are no flags, so each
        ''' digit takes three indexes.
        ''' </summary>
        Private columnFhyo6Kingaku3C As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku4A, index 17. For digit n from 4 to 8, the A column sits at 17 + 3 × (n −
        ''' 4), B one after and C two after. For digit 6 that gives 23, 24 and 25.
        ''' </summary>
        Private columnFhyo6Kingaku4A As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku4B, index 18, Decimal.
        ''' </summary>
        Private columnFhyo6Kingaku4B As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku4C, index 19, Decimal.
        ''' </summary>
        Private columnFhyo6Kingaku4C As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku5A, index 20, Decimal.
        ''' </summary>
        Private columnFhyo6Kingaku5A As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku5B, index 21, Decimal.
        ''' </summary>
        Private columnFhyo6Kingaku5B As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku5C, index 22, Decimal.
        ''' </summary>
        Private columnFhyo6Kingaku5C As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku6A, index 23, Decimal.
        ''' </summary>
        Private columnFhyo6Kingaku6A As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku6B, index 24, Decimal.
        ''' </summary>
        Private columnFhyo6Kingaku6B As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku6C, index 25, Decimal.
        ''' </summary>
        Private columnFhyo6Kingaku6C As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku7A, index 26, Decimal.
        ''' </summary>
        Private columnFhyo6Kingaku7A As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku7B, index 27, Decimal.
        ''' </summary>
        Private columnFhyo6Kingaku7B As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku7C, index 28, Decimal.
        ''' </summary>
        Private columnFhyo6Kingaku7C As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku8A, index 29, Decimal.
        ''' </summary>
        Private columnFhyo6Kingaku8A As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku8B, index 30, Decimal.
        ''' </summary>
        Private columnFhyo6Kingaku8B As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fhyo6Kingaku8C, index 31, is the last of the 24 Decimal columns.
        ''' </summary>
        Private columnFhyo6Kingaku8C As Global.System.Data.DataColumn

        ''' <summary>
        ''' RowVersion, index 32, is typed as Byte().
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn

        ''' <summary>
        ''' LastUpdateUserID, index 33, is a String. Unlike JimushoID, it may hold DBNull.
        ''' </summary>
        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        ''' <summary>
        ''' LastUpdateTime, index 34, is a Date and the last entry of ItemArray.
        ''' </summary>
        Private columnLastUpdateTime As Global.System.Data.DataColumn

        ''' <summary>
        ''' Used by the set's InitClass and by CreateInstance. It yields a complete table, not
        ''' attached to any set, with all 35 columns and the primary key on JimushoID and NaibuID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name must stay "T_ShzVR051Fhyo6x", because the set's InitVars and both load
            ' paths look the table up by that exact string.
            Me.TableName = "T_ShzVR051Fhyo6x"
            Me.BeginInit
            ' BeginInit and EndInit bracket the column and constraint setup.
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Both callers in this file use this constructor when rebuilding from a schema. It
        ''' produces a shell with the source table's name and settings but no columns, constraints
        ''' or rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The name comes from the source table, which both callers found by the name
            ' T_ShzVR051Fhyo6x, so the lookup in the set's InitVars still matches.
            Me.TableName = table.TableName
            ' table.DataSet is dereferenced, so the source table must belong to a DataSet; both
            ' callers pass a table taken from one. A setting equal to the set's is left unset, so
            ' the table keeps inheriting it from the set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, for example "ja-JP" against "en-US", so an
            ' equal culture in a different object is treated as the same.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix is copied whether or not it matches the set's prefix.
            Me.Prefix = table.Prefix
            ' MinimumCapacity only pre-sizes row storage and has no effect on the data.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Reached when a table of this class is deserialized on its own rather than as part of the
        ''' set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows. InitVars then binds the column
            ' fields by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        ''' <summary>
        ''' Exposes the cached key column, for example for a DataView sort. The row accessors follow
        ''' a renamed column through ColumnName, but InitVars finds columns by the literal names, so
        ''' a column renamed through this object is not found there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        ''' <summary>
        ''' The second key column. Its value, passed together with a JimushoID value to
        ''' FindByJimushoIDNaibuID, locates at most one row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        ''' <summary>
        ''' Column at index 2. The row accessors read ColumnName from this object on every access,
        ''' so it must not be Nothing while they run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku1A
            End Get
        End Property

        ''' <summary>
        ''' Flag column paired with Fhyo6Kingaku1A. A DataView RowFilter of Fhyo6Kingaku1AKbn = true
        ''' selects rows whose flag is set and leaves out DBNull ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku1AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku1AKbn
            End Get
        End Property

        ''' <summary>
        ''' Column at index 4, the B amount of digit 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku1B
            End Get
        End Property

        ''' <summary>
        ''' Flag column for Fhyo6Kingaku1B, at index 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku1BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku1BKbn
            End Get
        End Property

        ''' <summary>
        ''' Decimal column at index 6. It has no flag column of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku1C
            End Get
        End Property

        ''' <summary>
        ''' Column at index 7, first of the digit-2 block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku2A
            End Get
        End Property

        ''' <summary>
        ''' Flag column for Fhyo6Kingaku2A, at index 8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku2AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku2AKbn
            End Get
        End Property

        ''' <summary>
        ''' Column at index 9, the B amount of digit 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku2B
            End Get
        End Property

        ''' <summary>
        ''' Flag column for Fhyo6Kingaku2B, at index 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku2BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku2BKbn
            End Get
        End Property

        ''' <summary>
        ''' Column at index 11, the last of the digit-2 block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku2C
            End Get
        End Property

        ''' <summary>
        ''' Column at index 12, first of the digit-3 block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku3A
            End Get
        End Property

        ''' <summary>
        ''' Flag column for Fhyo6Kingaku3A, at index 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku3AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku3AKbn
            End Get
        End Property

        ''' <summary>
        ''' Column at index 14, the B amount of digit 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku3B
            End Get
        End Property

        ''' <summary>
        ''' Flag column for Fhyo6Kingaku3B, at index 15, and the last flag column in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku3BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku3BKbn
            End Get
        End Property

        ''' <summary>
        ''' Column at index 16, closing the last five-column block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku3C
            End Get
        End Property

        ''' <summary>
        ''' Column at index 17, the first of the three-column blocks without flags.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku4A
            End Get
        End Property

        ''' <summary>
        ''' Column at index 18.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku4B
            End Get
        End Property

        ''' <summary>
        ''' Column at index 19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku4C
            End Get
        End Property

        ''' <summary>
        ''' Column at index 20, first of digit 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku5A
            End Get
        End Property

        ''' <summary>
        ''' Column at index 21.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku5B
            End Get
        End Property

        ''' <summary>
        ''' Column at index 22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku5C
            End Get
        End Property

        ''' <summary>
        ''' Column at index 23, first of digit 6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku6A
            End Get
        End Property

        ''' <summary>
        ''' Column at index 24.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku6B
            End Get
        End Property

        ''' <summary>
        ''' Column at index 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku6CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku6C
            End Get
        End Property

        ''' <summary>
        ''' Column at index 26, first of digit 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku7A
            End Get
        End Property

        ''' <summary>
        ''' Column at index 27.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku7BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku7B
            End Get
        End Property

        ''' <summary>
        ''' Column at index 28.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku7CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku7C
            End Get
        End Property

        ''' <summary>
        ''' Column at index 29, first of digit 8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku8A
            End Get
        End Property

        ''' <summary>
        ''' Column at index 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku8B
            End Get
        End Property

        ''' <summary>
        ''' Column at index 31, the last Decimal column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo6Kingaku8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo6Kingaku8C
            End Get
        End Property

        ''' <summary>
        ''' Byte array column at index 32. Its values are compared nowhere in this file.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        ''' <summary>
        ''' String column at index 33. It may hold DBNull, unlike the String key JimushoID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        ''' <summary>
        ''' Date column at index 34, the last column that InitClass adds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        ''' <summary>
        ''' Equal to Rows.Count, so an index loop over Item runs from 0 to Count − 1. For 3 rows
        ''' that is 0, 1 and 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default makes the table indexable directly, so table(2) returns the third row in Rows
        ''' order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzVR051Fhyo6xRow
            Get
                ' The index is zero-based, and an index out of range throws from Rows. The cast
                ' cannot fail, because NewRowFromBuilder makes every row typed.
                Return CType(Me.Rows(index),T_ShzVR051Fhyo6xRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events fire after the matching base DataTable events, and only when a
        ''' handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR051Fhyo6xRowChanging As T_ShzVR051Fhyo6xRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowChanged after a row is added, changed, committed or rolled back. The
        ''' Action property of the argument tells which.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR051Fhyo6xRowChanged As T_ShzVR051Fhyo6xRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleting while a row is being deleted, before the deletion takes
        ''' effect.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR051Fhyo6xRowDeleting As T_ShzVR051Fhyo6xRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted after the deletion has taken effect.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR051Fhyo6xRowDeleted As T_ShzVR051Fhyo6xRowChangeEventHandler

        ''' <summary>
        ''' Overload for a row the caller has already filled. Adding it fires the typed RowChanging
        ''' and RowChanged events with action Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_ShzVR051Fhyo6xRow(ByVal row As T_ShzVR051Fhyo6xRow)
            ' The row must come from NewT_ShzVR051Fhyo6xRow of this table and must not already be
            ' in a table. The primary key is checked here.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call and returns it. The Decimal and Boolean
        ''' parameters are value types and cannot carry DBNull, so every amount and flag gets a real
        ''' value. Use NewT_ShzVR051Fhyo6xRow and the Set...Null methods when such a column must
        ''' stay DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ShzVR051Fhyo6xRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal Fhyo6Kingaku1A As Decimal,  _
                    ByVal Fhyo6Kingaku1AKbn As Boolean,  _
                    ByVal Fhyo6Kingaku1B As Decimal,  _
                    ByVal Fhyo6Kingaku1BKbn As Boolean,  _
                    ByVal Fhyo6Kingaku1C As Decimal,  _
                    ByVal Fhyo6Kingaku2A As Decimal,  _
                    ByVal Fhyo6Kingaku2AKbn As Boolean,  _
                    ByVal Fhyo6Kingaku2B As Decimal,  _
                    ByVal Fhyo6Kingaku2BKbn As Boolean,  _
                    ByVal Fhyo6Kingaku2C As Decimal,  _
                    ByVal Fhyo6Kingaku3A As Decimal,  _
                    ByVal Fhyo6Kingaku3AKbn As Boolean,  _
                    ByVal Fhyo6Kingaku3B As Decimal,  _
                    ByVal Fhyo6Kingaku3BKbn As Boolean,  _
                    ByVal Fhyo6Kingaku3C As Decimal,  _
                    ByVal Fhyo6Kingaku4A As Decimal,  _
                    ByVal Fhyo6Kingaku4B As Decimal,  _
                    ByVal Fhyo6Kingaku4C As Decimal,  _
                    ByVal Fhyo6Kingaku5A As Decimal,  _
                    ByVal Fhyo6Kingaku5B As Decimal,  _
                    ByVal Fhyo6Kingaku5C As Decimal,  _
                    ByVal Fhyo6Kingaku6A As Decimal,  _
                    ByVal Fhyo6Kingaku6B As Decimal,  _
                    ByVal Fhyo6Kingaku6C As Decimal,  _
                    ByVal Fhyo6Kingaku7A As Decimal,  _
                    ByVal Fhyo6Kingaku7B As Decimal,  _
                    ByVal Fhyo6Kingaku7C As Decimal,  _
                    ByVal Fhyo6Kingaku8A As Decimal,  _
                    ByVal Fhyo6Kingaku8B As Decimal,  _
                    ByVal Fhyo6Kingaku8C As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzVR051Fhyo6xRow
            ' Values go into ItemArray by position. This array must list the 35 values in the
            ' order InitClass adds the columns: JimushoID first and NaibuID second. The
            ' Fhyo6Kingaku columns follow line by line, each Kbn flag directly after its amount,
            ' and then RowVersion, LastUpdateUserID and LastUpdateTime. Two swapped values are
            ' converted or rejected by the column types, not matched by name.
            Dim rowT_ShzVR051Fhyo6xRow As T_ShzVR051Fhyo6xRow = CType(Me.NewRow,T_ShzVR051Fhyo6xRow)
            ' Example: the arguments ("K1", 5, 100D, True, …) put "K1" at index 0, 5 at index 1,
            ' 100 at index 2 and True at index 3.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo6Kingaku1A, Fhyo6Kingaku1AKbn, Fhyo6Kingaku1B, Fhyo6Kingaku1BKbn, Fhyo6Kingaku1C, Fhyo6Kingaku2A, Fhyo6Kingaku2AKbn, Fhyo6Kingaku2B, Fhyo6Kingaku2BKbn, Fhyo6Kingaku2C, Fhyo6Kingaku3A, Fhyo6Kingaku3AKbn, Fhyo6Kingaku3B, Fhyo6Kingaku3BKbn, Fhyo6Kingaku3C, Fhyo6Kingaku4A, Fhyo6Kingaku4B, Fhyo6Kingaku4C, Fhyo6Kingaku5A, Fhyo6Kingaku5B, Fhyo6Kingaku5C, Fhyo6Kingaku6A, Fhyo6Kingaku6B, Fhyo6Kingaku6C, Fhyo6Kingaku7A, Fhyo6Kingaku7B, Fhyo6Kingaku7C, Fhyo6Kingaku8A, Fhyo6Kingaku8B, Fhyo6Kingaku8C, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' ItemArray writes all 35 values in one step. A value the column type cannot hold
            ' throws here, before the row is added.
            rowT_ShzVR051Fhyo6xRow.ItemArray = columnValuesArray
            ' Adding checks the key. A second row with the same pair, say ("K1", 5), throws
            ' ConstraintException and is not added. A row whose JimushoID or NaibuID is missing is
            ' refused because both columns disallow DBNull.
            Me.Rows.Add(rowT_ShzVR051Fhyo6xRow)
            ' The returned row is in the table with RowState Added until AcceptChanges is called.
            Return rowT_ShzVR051Fhyo6xRow
        End Function

        ''' <summary>
        ''' Example: after a row ("K1", 5) is added, FindByJimushoIDNaibuID("K1", 5) returns it,
        ''' while ("k1", 5) and ("K1", 6) both return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzVR051Fhyo6xRow
            ' Find works only because the unique constraint in InitClass is the primary key.
            ' Values are passed in key order, JimushoID then NaibuID. The method returns Nothing
            ' when no row matches, and the JimushoID match is case-sensitive.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzVR051Fhyo6xRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies structure and constraints but no rows. InitVars binds the
            ' copy's column fields to the copy's own columns instead of leaving them unset.
            Dim cln As T_ShzVR051Fhyo6xDataTable = CType(MyBase.Clone,T_ShzVR051Fhyo6xDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this from Clone and Copy so the new table is this typed class
            ' and not a plain DataTable.
            Return New T_ShzVR051Fhyo6xDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each column is looked up by name. A column missing from a loaded schema leaves its
            ' field Nothing, and the row accessors that use that column then throw
            ' NullReferenceException.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo6Kingaku1A = MyBase.Columns("Fhyo6Kingaku1A")
            Me.columnFhyo6Kingaku1AKbn = MyBase.Columns("Fhyo6Kingaku1AKbn")
            Me.columnFhyo6Kingaku1B = MyBase.Columns("Fhyo6Kingaku1B")
            Me.columnFhyo6Kingaku1BKbn = MyBase.Columns("Fhyo6Kingaku1BKbn")
            Me.columnFhyo6Kingaku1C = MyBase.Columns("Fhyo6Kingaku1C")
            Me.columnFhyo6Kingaku2A = MyBase.Columns("Fhyo6Kingaku2A")
            Me.columnFhyo6Kingaku2AKbn = MyBase.Columns("Fhyo6Kingaku2AKbn")
            Me.columnFhyo6Kingaku2B = MyBase.Columns("Fhyo6Kingaku2B")
            Me.columnFhyo6Kingaku2BKbn = MyBase.Columns("Fhyo6Kingaku2BKbn")
            Me.columnFhyo6Kingaku2C = MyBase.Columns("Fhyo6Kingaku2C")
            Me.columnFhyo6Kingaku3A = MyBase.Columns("Fhyo6Kingaku3A")
            Me.columnFhyo6Kingaku3AKbn = MyBase.Columns("Fhyo6Kingaku3AKbn")
            Me.columnFhyo6Kingaku3B = MyBase.Columns("Fhyo6Kingaku3B")
            Me.columnFhyo6Kingaku3BKbn = MyBase.Columns("Fhyo6Kingaku3BKbn")
            Me.columnFhyo6Kingaku3C = MyBase.Columns("Fhyo6Kingaku3C")
            Me.columnFhyo6Kingaku4A = MyBase.Columns("Fhyo6Kingaku4A")
            Me.columnFhyo6Kingaku4B = MyBase.Columns("Fhyo6Kingaku4B")
            Me.columnFhyo6Kingaku4C = MyBase.Columns("Fhyo6Kingaku4C")
            Me.columnFhyo6Kingaku5A = MyBase.Columns("Fhyo6Kingaku5A")
            Me.columnFhyo6Kingaku5B = MyBase.Columns("Fhyo6Kingaku5B")
            Me.columnFhyo6Kingaku5C = MyBase.Columns("Fhyo6Kingaku5C")
            Me.columnFhyo6Kingaku6A = MyBase.Columns("Fhyo6Kingaku6A")
            Me.columnFhyo6Kingaku6B = MyBase.Columns("Fhyo6Kingaku6B")
            Me.columnFhyo6Kingaku6C = MyBase.Columns("Fhyo6Kingaku6C")
            Me.columnFhyo6Kingaku7A = MyBase.Columns("Fhyo6Kingaku7A")
            Me.columnFhyo6Kingaku7B = MyBase.Columns("Fhyo6Kingaku7B")
            Me.columnFhyo6Kingaku7C = MyBase.Columns("Fhyo6Kingaku7C")
            Me.columnFhyo6Kingaku8A = MyBase.Columns("Fhyo6Kingaku8A")
            Me.columnFhyo6Kingaku8B = MyBase.Columns("Fhyo6Kingaku8B")
            Me.columnFhyo6Kingaku8C = MyBase.Columns("Fhyo6Kingaku8C")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order that the ItemArray in AddT_ShzVR051Fhyo6xRow assumes.
            ' Inserting or moving a column here shifts every later position there.
            ' MappingType.Element writes each value as a child element in XML.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Each column joins the collection right after it is created, which fixes its ordinal.
            ' JimushoID gets ordinal 0.
            MyBase.Columns.Add(Me.columnJimushoID)
            ' NaibuID becomes ordinal 1. The key constraint below refers to the two column
            ' objects, not to their ordinals.
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            ' The Decimal amounts begin here at ordinal 2.
            Me.columnFhyo6Kingaku1A = New Global.System.Data.DataColumn("Fhyo6Kingaku1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku1A)
            ' Flag columns, like the others, get no DefaultValue, so a new row holds DBNull in
            ' them until a value is assigned.
            Me.columnFhyo6Kingaku1AKbn = New Global.System.Data.DataColumn("Fhyo6Kingaku1AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku1AKbn)
            ' Ordinal 4.
            Me.columnFhyo6Kingaku1B = New Global.System.Data.DataColumn("Fhyo6Kingaku1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku1B)
            ' Ordinal 5.
            Me.columnFhyo6Kingaku1BKbn = New Global.System.Data.DataColumn("Fhyo6Kingaku1BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku1BKbn)
            ' Ordinal 6, the last of the digit-1 block.
            Me.columnFhyo6Kingaku1C = New Global.System.Data.DataColumn("Fhyo6Kingaku1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku1C)
            ' Ordinal 7 starts the digit-2 block, after the five digit-1 columns at 2 through 6.
            Me.columnFhyo6Kingaku2A = New Global.System.Data.DataColumn("Fhyo6Kingaku2A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku2A)
            ' Ordinal 8.
            Me.columnFhyo6Kingaku2AKbn = New Global.System.Data.DataColumn("Fhyo6Kingaku2AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku2AKbn)
            ' Ordinal 9.
            Me.columnFhyo6Kingaku2B = New Global.System.Data.DataColumn("Fhyo6Kingaku2B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku2B)
            ' Ordinal 10.
            Me.columnFhyo6Kingaku2BKbn = New Global.System.Data.DataColumn("Fhyo6Kingaku2BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku2BKbn)
            ' Ordinal 11.
            Me.columnFhyo6Kingaku2C = New Global.System.Data.DataColumn("Fhyo6Kingaku2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku2C)
            ' Ordinal 12 starts the digit-3 block.
            Me.columnFhyo6Kingaku3A = New Global.System.Data.DataColumn("Fhyo6Kingaku3A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku3A)
            ' Ordinal 13.
            Me.columnFhyo6Kingaku3AKbn = New Global.System.Data.DataColumn("Fhyo6Kingaku3AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku3AKbn)
            ' Ordinal 14.
            Me.columnFhyo6Kingaku3B = New Global.System.Data.DataColumn("Fhyo6Kingaku3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku3B)
            ' Ordinal 15, the last Boolean column.
            Me.columnFhyo6Kingaku3BKbn = New Global.System.Data.DataColumn("Fhyo6Kingaku3BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku3BKbn)
            ' Ordinal 16.
            Me.columnFhyo6Kingaku3C = New Global.System.Data.DataColumn("Fhyo6Kingaku3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku3C)
            ' Ordinal 17 starts the three-column blocks. Digits 4 to 8 have no Kbn flags.
            Me.columnFhyo6Kingaku4A = New Global.System.Data.DataColumn("Fhyo6Kingaku4A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku4A)
            ' Ordinal 18.
            Me.columnFhyo6Kingaku4B = New Global.System.Data.DataColumn("Fhyo6Kingaku4B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku4B)
            ' Ordinal 19.
            Me.columnFhyo6Kingaku4C = New Global.System.Data.DataColumn("Fhyo6Kingaku4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku4C)
            ' Ordinal 20 starts digit 5.
            Me.columnFhyo6Kingaku5A = New Global.System.Data.DataColumn("Fhyo6Kingaku5A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku5A)
            ' Ordinal 21.
            Me.columnFhyo6Kingaku5B = New Global.System.Data.DataColumn("Fhyo6Kingaku5B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku5B)
            ' Ordinal 22.
            Me.columnFhyo6Kingaku5C = New Global.System.Data.DataColumn("Fhyo6Kingaku5C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku5C)
            ' Ordinal 23 starts digit 6.
            Me.columnFhyo6Kingaku6A = New Global.System.Data.DataColumn("Fhyo6Kingaku6A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku6A)
            ' Ordinal 24.
            Me.columnFhyo6Kingaku6B = New Global.System.Data.DataColumn("Fhyo6Kingaku6B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku6B)
            ' Ordinal 25.
            Me.columnFhyo6Kingaku6C = New Global.System.Data.DataColumn("Fhyo6Kingaku6C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku6C)
            ' Ordinal 26 starts digit 7.
            Me.columnFhyo6Kingaku7A = New Global.System.Data.DataColumn("Fhyo6Kingaku7A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku7A)
            ' Ordinal 27.
            Me.columnFhyo6Kingaku7B = New Global.System.Data.DataColumn("Fhyo6Kingaku7B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku7B)
            ' Ordinal 28.
            Me.columnFhyo6Kingaku7C = New Global.System.Data.DataColumn("Fhyo6Kingaku7C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku7C)
            ' Ordinal 29 starts digit 8.
            Me.columnFhyo6Kingaku8A = New Global.System.Data.DataColumn("Fhyo6Kingaku8A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku8A)
            ' Ordinal 30.
            Me.columnFhyo6Kingaku8B = New Global.System.Data.DataColumn("Fhyo6Kingaku8B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku8B)
            ' Ordinal 31, the last Decimal column.
            Me.columnFhyo6Kingaku8C = New Global.System.Data.DataColumn("Fhyo6Kingaku8C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo6Kingaku8C)
            ' RowVersion holds whatever bytes are assigned. Nothing here generates or compares
            ' them.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            ' Ordinal 33. This String column is not part of the key and has no null restriction.
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            ' Ordinal 34, the last column.
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' All 35 columns now exist. The key constraint below can only be added after both of
            ' its columns are in the collection.
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The True makes this constraint the primary key, which Rows.Find and
            ' FindByJimushoIDNaibuID depend on. Duplicates are judged on the pair, so ("K1", 5)
            ' and ("K1", 6) may both exist.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' Only the two key columns refuse DBNull. Every other column may hold DBNull, which
            ' the Is...Null and Set...Null methods on the row handle.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            ' This makes JimushoID key comparisons case-sensitive even when the table is used
            ' outside the set. "k1" and "K1" are then two different keys.
            Me.CaseSensitive = true
        End Sub

        ''' <summary>
        ''' Creating a row does not add it. Count stays the same until AddT_ShzVR051Fhyo6xRow is
        ''' called with the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_ShzVR051Fhyo6xRow() As T_ShzVR051Fhyo6xRow
            ' The row is detached until added. Its key columns are DBNull until set, and adding it
            ' in that state is refused.
            Return CType(Me.NewRow,T_ShzVR051Fhyo6xRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This makes NewRow and every loaded row an instance of T_ShzVR051Fhyo6xRow, so the
            ' row casts elsewhere in this file hold.
            Return New T_ShzVR051Fhyo6xRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class the row type, which it uses when it builds typed row arrays.
            Return GetType(T_ShzVR051Fhyo6xRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base method runs first, so plain RowChanged handlers run before the typed event.
            ' The Nothing check skips building an event argument when no one is listening.
            MyBase.OnRowChanged(e)
            ' T_ShzVR051Fhyo6xRowChangedEvent is the hidden delegate field that Visual Basic
            ' creates for the event. It is Nothing while no handler is attached.
            If (Not (Me.T_ShzVR051Fhyo6xRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ShzVR051Fhyo6xRowChanged(Me, New T_ShzVR051Fhyo6xRowChangeEvent(CType(e.Row,T_ShzVR051Fhyo6xRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order for RowChanging: plain handlers first, then the typed event, which runs
            ' before the change is applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzVR051Fhyo6xRowChangingEvent) Is Nothing) Then
                ' A handler that throws here cancels the pending change, because RowChanging runs
                ' before the new value is stored.
                RaiseEvent T_ShzVR051Fhyo6xRowChanging(Me, New T_ShzVR051Fhyo6xRowChangeEvent(CType(e.Row,T_ShzVR051Fhyo6xRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order for RowDeleted. The row in the argument is already marked Deleted, so its
            ' current values cannot be read through the typed getters.
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzVR051Fhyo6xRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzVR051Fhyo6xRowDeleted(Me, New T_ShzVR051Fhyo6xRowChangeEvent(CType(e.Row,T_ShzVR051Fhyo6xRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order for RowDeleting. The row's values are still readable at this point.
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzVR051Fhyo6xRowDeletingEvent) Is Nothing) Then
                ' A handler that throws here stops the deletion, and the row keeps its state.
                RaiseEvent T_ShzVR051Fhyo6xRowDeleting(Me, New T_ShzVR051Fhyo6xRowChangeEvent(CType(e.Row,T_ShzVR051Fhyo6xRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzVR051Fhyo6xRow(ByVal row As T_ShzVR051Fhyo6xRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so a later
            ' adapter update sees no deletion for it. Call Delete on the row when the deletion
            ' must be passed on.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' This describes the table to XmlSerializer: any content, then a required diffgram
            ' element, plus fixed attributes naming the namespace and the typed table class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A whole set is built because the schema and the namespace come from the set, which
            ' contains this table.
            Dim ds As ShzVR051Fhyo6xData = New ShzVR051Fhyo6xData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits the inline schema elements, identified by the XML Schema
            ' namespace.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Allows any number of elements, from none upward, validated only where a schema for
            ' them is known, because processing is Lax.
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for unbounded in the schema object model.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' This URN is the diffgram namespace. MinOccurs 1 makes the diffgram element mandatory
            ' in the serialized table.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes let the reading side check that the payload belongs to this
            ' namespace and table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This literal must match the class name. Renaming the class without changing it
            ' leaves the fixed value naming a type that no longer exists.
            attribute2.FixedValue = "T_ShzVR051Fhyo6xDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' This is the same duplicate check as in GetTypedDataSetSchema: an identical schema
            ' already in xs is not added a second time.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_ShzVR051Fhyo6xRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' This field is cached once in the constructor. Every accessor finds its column through
        ''' it, then indexes the row by the column name.
        ''' </summary>
        Private tableT_ShzVR051Fhyo6x As T_ShzVR051Fhyo6xDataTable

        ''' <summary>
        ''' Rows are created by table code through NewRowFromBuilder. Friend access keeps other
        ''' assemblies from calling this constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder ties the row to the table that created it. NewRowFromBuilder guarantees
            ' that table is the typed table, so this cast holds.
            Me.tableT_ShzVR051Fhyo6x = CType(Me.Table,T_ShzVR051Fhyo6xDataTable)
        End Sub

        ''' <summary>
        ''' Each column has a pair of properties. The N-property gives raw access for code that must
        ''' see or store DBNull, and the plain property gives the typed value. For JimushoID the raw
        ''' getter returns the String key of a row in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                ' The N-properties return the stored object as is, DBNull included, and store any
                ' object given. The column type decides whether an assigned value is accepted or
                ' converted.
                Return Me(Me.tableT_ShzVR051Fhyo6x.JimushoIDColumn.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here is allowed only for non-key columns. On JimushoID it
                ' throws, because the column disallows DBNull.
                Me(Me.tableT_ShzVR051Fhyo6x.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of the key at index 0. On a row marked Deleted, the row indexer throws
        ''' before NStr runs, because there is no current version to read.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                ' JimushoID is read through NullReplace.NStr with no exception handling here. Once
                ' the row is in the table, the key column never holds DBNull.
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051Fhyo6x.JimushoIDColumn.ColumnName))
            End Get
            Set
                ' Changing a key on a row already in the table re-checks the primary key. A clash
                ' with another row's pair throws ConstraintException.
                Me(Me.tableT_ShzVR051Fhyo6x.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the Integer key. Assigning the string "7" stores Integer 7 after the
        ''' column converts it, while "x" is refused with ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Integer view of the key at index 1. The pair must stay unique: changing NaibuID
        ''' from 5 to 6 fails if another row already holds the same JimushoID with 6.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                ' NaibuID is read through NullReplace.NInt with no exception handling here. Like
                ' JimushoID, it cannot be DBNull once the row is in the table.
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzVR051Fhyo6x.NaibuIDColumn.ColumnName))
            End Get
            Set
                ' Setting NaibuID re-checks the key in the same way as setting JimushoID.
                Me(Me.tableT_ShzVR051Fhyo6x.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 2. A row fresh from NewT_ShzVR051Fhyo6xRow returns DBNull here,
        ''' because the column has no default value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku1A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal view of index 2. Setting 1234.5D raises ColumnChanging and ColumnChanged
        ''' and, for a row already in the table and not inside BeginEdit, the typed RowChanging and
        ''' RowChanged with action Change.
        ''' </summary>
        Public Property Fhyo6Kingaku1A() As Decimal
            Get
                Try 
                    ' Amount getters pass the stored value through NullReplace.NDec. Only an
                    ' InvalidCastException is turned into a StrongTypingException naming the table
                    ' and column, with the original kept as the inner exception. Any other
                    ' exception passes through unchanged. Call IsFhyo6Kingaku1ANull first when
                    ' DBNull must be told apart from a real amount.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names the table and the column, so the exception shows which
                    ' accessor failed.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The setter stores the Decimal exactly as given, with no rounding or range check
                ' here. The row becomes Modified if it was Unchanged.
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the flag at index 3. It is DBNull until a value is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku1AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of index 3, the flag that follows Fhyo6Kingaku1A. IsFhyo6Kingaku1AKbnNull
        ''' tells an unset flag apart from a stored False.
        ''' </summary>
        Public Property Fhyo6Kingaku1AKbn() As Boolean
            Get
                Try 
                    ' The flag getters work the same way, through NullReplace.NBool, with the same
                    ' single caught exception type.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku1AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 4. A value the Decimal column cannot convert, such as "abc", is
        ''' refused with ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku1B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 4, the B amount of digit 1. Its flag at index 5 is read and
        ''' written separately, so setting one of them does not change the other.
        ''' </summary>
        Public Property Fhyo6Kingaku1B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the flag at index 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku1BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of index 5, paired with Fhyo6Kingaku1B.
        ''' </summary>
        Public Property Fhyo6Kingaku1BKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku1BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 6, the digit-1 amount that has no flag column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku1C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 6. On a row inside BeginEdit, the row events for this assignment
        ''' are raised only at EndEdit.
        ''' </summary>
        Public Property Fhyo6Kingaku1C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 7, the first column of the digit-2 block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku2A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 7. After a change, the row's Original version still holds the
        ''' earlier value until AcceptChanges is called.
        ''' </summary>
        Public Property Fhyo6Kingaku2A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku2A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the flag at index 8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku2AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of index 8, paired with Fhyo6Kingaku2A at index 7.
        ''' </summary>
        Public Property Fhyo6Kingaku2AKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku2AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku2B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 9. Negative values such as -250D are stored as given, because this
        ''' class applies no sign rule.
        ''' </summary>
        Public Property Fhyo6Kingaku2B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku2B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the flag at index 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku2BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of index 10, paired with Fhyo6Kingaku2B.
        ''' </summary>
        Public Property Fhyo6Kingaku2BKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku2BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 11, the unflagged digit-2 amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku2C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 11. A value set here is undone by RejectChanges on the row, which
        ''' restores the value from the last AcceptChanges.
        ''' </summary>
        Public Property Fhyo6Kingaku2C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku2C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 12, the first column of the digit-3 block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku3A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 12. On a row in the Deleted state, the setter throws
        ''' DeletedRowInaccessibleException from the row indexer.
        ''' </summary>
        Public Property Fhyo6Kingaku3A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku3A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the flag at index 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku3AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of index 13, paired with Fhyo6Kingaku3A.
        ''' </summary>
        Public Property Fhyo6Kingaku3AKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku3AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku3B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 14. After a change, GetChanges on the table includes this row as
        ''' Modified.
        ''' </summary>
        Public Property Fhyo6Kingaku3B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku3B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the flag at index 15, the last flag column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku3BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of index 15, paired with Fhyo6Kingaku3B.
        ''' </summary>
        Public Property Fhyo6Kingaku3BKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku3BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 16, the last column of the five-column blocks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku3C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 16. Every other digit-3 accessor reads and writes its own column
        ''' only.
        ''' </summary>
        Public Property Fhyo6Kingaku3C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku3C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 17. Digit 4 has no flag columns, so only its three amounts exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku4A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 17. A LINQ query over the table reading this property runs NDec
        ''' once for each row it visits.
        ''' </summary>
        Public Property Fhyo6Kingaku4A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku4A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 18.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku4B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 18, filled from ItemArray index 18 by the value overload of
        ''' AddT_ShzVR051Fhyo6xRow.
        ''' </summary>
        Public Property Fhyo6Kingaku4B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku4B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku4C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 19, the last amount of digit 4.
        ''' </summary>
        Public Property Fhyo6Kingaku4C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku4C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 20, the first column of digit 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku5A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 20. Reading it on a row that has never been assigned goes through
        ''' the NDec path with DBNull as its input.
        ''' </summary>
        Public Property Fhyo6Kingaku5A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku5A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 21.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku5B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 21. Setting it marks an Unchanged row as Modified, which a later
        ''' AcceptChanges returns to Unchanged.
        ''' </summary>
        Public Property Fhyo6Kingaku5B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku5B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku5C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 22, the last amount of digit 5.
        ''' </summary>
        Public Property Fhyo6Kingaku5C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku5C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 23, the first column of digit 6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku6A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 23. Assigning through NFhyo6Kingaku6A instead lets code store
        ''' DBNull in the same column.
        ''' </summary>
        Public Property Fhyo6Kingaku6A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku6A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 24.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku6B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 24, filled from ItemArray index 24 by the value overload of
        ''' AddT_ShzVR051Fhyo6xRow.
        ''' </summary>
        Public Property Fhyo6Kingaku6B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku6B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku6C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 25, the last amount of digit 6.
        ''' </summary>
        Public Property Fhyo6Kingaku6C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku6C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 26, the first column of digit 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku7A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 26. A RowChanging handler attached to the table sees the change
        ''' before it is stored and can cancel it by throwing.
        ''' </summary>
        Public Property Fhyo6Kingaku7A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku7A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 27.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku7B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 27.
        ''' </summary>
        Public Property Fhyo6Kingaku7B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku7B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 28.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku7C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 28, the last amount of digit 7.
        ''' </summary>
        Public Property Fhyo6Kingaku7C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku7C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 29, the first column of digit 8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku8A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 29.
        ''' </summary>
        Public Property Fhyo6Kingaku8A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku8A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku8B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 30.
        ''' </summary>
        Public Property Fhyo6Kingaku8B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku8B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 31, the last Decimal column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo6Kingaku8C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of index 31. It is the last amount accessor, and RowVersion follows at
        ''' index 32.
        ''' </summary>
        Public Property Fhyo6Kingaku8C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'Fhyo6Kingaku8C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 32. It returns DBNull for a row whose version has not been set, in the
        ''' case where RowVersion would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Byte() view of index 32. Code that compares versions must compare the contents, because
        ''' two arrays with equal bytes are still different objects.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' RowVersion is cast directly instead of going through a NullReplace helper,
                    ' so a DBNull value fails the cast and surfaces as a StrongTypingException.
                    ' Check IsRowVersionNull first.
                    Return CType(Me(Me.tableT_ShzVR051Fhyo6x.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    ' The message names the table and the RowVersion column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The byte array is stored as assigned. Nothing in this class generates,
                ' increments or compares row versions.
                Me(Me.tableT_ShzVR051Fhyo6x.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 33.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of index 33. IsLastUpdateUserIDNull tells an unset ID apart from a stored
        ''' value.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    ' The user ID goes through NullReplace.NStr, and only an InvalidCastException
                    ' from that call is wrapped.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051Fhyo6x.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of index 34, the last column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo6x.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo6x.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Date view of index 34. The value returned is a Date structure, so changing it has no
        ''' effect on the row until it is assigned back.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    ' LastUpdateTime is also cast directly, so DBNull surfaces as a
                    ' StrongTypingException. Check IsLastUpdateTimeNull before reading.
                    Return CType(Me(Me.tableT_ShzVR051Fhyo6x.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo6x' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The Date is stored as given, with no time-zone or Kind conversion here.
                Me(Me.tableT_ShzVR051Fhyo6x.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' True exactly when index 2 holds DBNull. A stored 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku1ANull() As Boolean
            ' IsNull looks at the row's current value. Only non-key columns have Is...Null and
            ' Set...Null pairs, because the keys cannot be null.
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1AColumn.ColumnName)
        End Function

        ''' <summary>
        ''' After this call, IsFhyo6Kingaku1ANull returns True and NFhyo6Kingaku1A returns DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku1ANull()
            ' Writing DBNull counts as a change like any other assignment. The typed getter for
            ' this column then goes through the NDec path shown above instead of returning a
            ' stored amount.
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the flag at index 3 holds DBNull. A stored False returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku1AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1AKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the flag at index 3 to DBNull, which is not the same as storing False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku1AKbnNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 4 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku1BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1BColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 4. On a row in the table this counts as a change, and RejectChanges
        ''' restores the earlier amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku1BNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the flag at index 5 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku1BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1BKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the flag at index 5. Fhyo6Kingaku1B at index 4 keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku1BKbnNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 6 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku1CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1CColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 6, the digit-1 amount without a flag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku1CNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 7 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku2ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2AColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 7. On a row in the table, the typed RowChanging and RowChanged events fire
        ''' with action Change, as with any assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku2ANull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the flag at index 8 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku2AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2AKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the flag at index 8 without touching Fhyo6Kingaku2A.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku2AKbnNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 9 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku2BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2BColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku2BNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the flag at index 10 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku2BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2BKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the flag at index 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku2BKbnNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 11 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku2CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2CColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 11, the last column of the digit-2 block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku2CNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku2CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 12 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku3ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3AColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 12. On a Deleted row this throws from the row indexer, like the other
        ''' setters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku3ANull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the flag at index 13 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku3AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3AKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the flag at index 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku3AKbnNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 14 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku3BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3BColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku3BNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the flag at index 15, the last flag column, holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku3BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3BKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the flag at index 15.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku3BKbnNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 16 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku3CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3CColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku3CNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku3CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 17 holds DBNull. The digit-4 columns have no flags, so this check alone
        ''' tells whether an amount is present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku4ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4AColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 17.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku4ANull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 18 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku4BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4BColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 18.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku4BNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 19 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku4CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4CColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku4CNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku4CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 20 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku5ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5AColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 20. The value overload of AddT_ShzVR051Fhyo6xRow cannot produce this state,
        ''' because its Decimal parameters are value types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku5ANull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 21 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku5BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5BColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 21.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku5BNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 22 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku5CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5CColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku5CNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku5CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 23 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku6ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6AColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku6ANull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 24 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku6BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6BColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 24.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku6BNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 25 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku6CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6CColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku6CNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku6CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 26 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku7ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7AColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 26.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku7ANull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 27 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku7BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7BColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 27.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku7BNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 28 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku7CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7CColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 28.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku7CNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku7CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 29 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku8ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8AColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 29.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku8ANull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 30 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku8BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8BColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku8BNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 31, the last Decimal column, holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo6Kingaku8CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8CColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 31.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo6Kingaku8CNull()
            Me(Me.tableT_ShzVR051Fhyo6x.Fhyo6Kingaku8CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            ' Rows created with NewT_ShzVR051Fhyo6xRow start with DBNull here until a value is
            ' assigned.
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.RowVersionColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 32. RowVersion then throws StrongTypingException until a new array is
        ''' assigned, because DBNull cannot be cast to Byte().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableT_ShzVR051Fhyo6x.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 33 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.LastUpdateUserIDColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 33. The key columns are not affected, so the row stays findable by its key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzVR051Fhyo6x.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when index 34 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051Fhyo6x.LastUpdateTimeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears index 34. LastUpdateTime then throws StrongTypingException, because DBNull cannot
        ''' be cast to Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ShzVR051Fhyo6x.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class T_ShzVR051Fhyo6xRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Set once by the constructor, with no setter, so a handler cannot swap the row in the
        ''' argument.
        ''' </summary>
        Private eventRow As T_ShzVR051Fhyo6xRow

        ''' <summary>
        ''' The DataRowAction taken from the base event argument, for example Add for a new row or
        ''' Delete for a deletion.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The table creates one instance per raise, and only when the event has a listener.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As T_ShzVR051Fhyo6xRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The argument holds the live row, not a snapshot. Its values can change after the
            ' event unless handlers read them at once.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As T_ShzVR051Fhyo6xRow
            Get
                ' This is the same row object that the table holds.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The action tells handlers whether the row was added, changed, deleted, committed
                ' or rolled back.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
