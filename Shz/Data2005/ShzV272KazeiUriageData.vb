Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ShzV272KazeiUriageData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ShzV272KazeiUriageData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Same text as the XmlRoot name and the DataSetName set in InitClass.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzV272KazeiUriageData"
    
    ''' <summary>
    ''' Rebound by InitVars; it is Nothing whenever no table of that name is present, for example
    ''' after the table is removed.
    ''' </summary>
    Private tableT_ShzV272KazeiUriage As T_ShzV272KazeiUriageDataTable
    
    ''' <summary>
    ''' Kept here because SchemaSerializationMode is overridden; Clone copies it explicitly.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' The base constructor starts with no tables and no relations. Everything this class
        ' relies on is built afterwards by InitClass, inside the BeginInit and EndInit bracket
        ' below.
        MyBase.New
        ' BeginInit and EndInit bracket the schema build, so the table and its key are set up as
        ' one initialisation.
        Me.BeginInit
        ' InitClass names the dataset, turns on constraints and case-sensitivity, and creates the
        ' typed table, whose own constructor adds its 31 columns and the two-column key. It then
        ' binds tableT_ShzV272KazeiUriage directly, so the T_ShzV272KazeiUriage property works as
        ' soon as this constructor returns, with no InitVars call needed.
        Me.InitClass
        ' One handler serves both collections. It reacts only to removals and is attached after
        ' InitClass, so adding the table there never reaches it.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit must close the BeginInit above. Without it the base would stay in its
        ' initialising state after the constructor returns.
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' With ConstructSchema False the base restores state without running InitClass. So on
        ' every path below, this constructor must itself bind the typed field and attach the
        ' SchemaChanged handler.
        MyBase.New(info, context, false)
        ' Binary format: the base has already rebuilt the tables as typed instances, and each
        ' table ran InitVars in its own serialization constructor. Only the dataset-level field is
        ' rebound here (InitVars(False)), and the Return skips the XML schema steps.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            ' The same single handler goes on both collections, as in the public constructor.
            ' Without it, a table removed later would leave tableT_ShzV272KazeiUriage pointing at
            ' a table that is no longer in Tables.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Nothing more is read from info on this path. The rest of the constructor handles
            ' only the XML-schema form of serialization.
            Return
        End If
        ' GetValue throws SerializationException when info has no entry named XmlSchema. The
        ' string holds the dataset schema as XSD text, and both branches below parse it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' The mode is read from info, so the branch follows how the sender serialized the dataset,
        ' not the _schemaSerializationMode field of this still-empty instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' The schema goes into a scratch DataSet first so the typed table can be added to this
            ' instance before Merge. Merge then fills that typed table instead of creating a plain
            ' DataTable with the same name.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXmlSchema gives ds one plain DataTable per table in the schema, with columns and
            ' constraints but no rows. Only that table's settings and name are used before Merge.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' When the schema has no table of that name, nothing typed is added. Merge below still
            ' creates any other tables the schema names, and InitVars then leaves the dataset
            ' field Nothing.
            If (Not (ds.Tables("T_ShzV272KazeiUriage")) Is Nothing) Then
                ' The copy constructor takes the table's name and settings but no columns. Merge
                ' fills in the columns afterwards, because it matches tables by name and finds
                ' this typed instance already present.
                MyBase.Tables.Add(New T_ShzV272KazeiUriageDataTable(ds.Tables("T_ShzV272KazeiUriage")))
            End If
            ' Dataset-level settings are copied by hand, one property at a time, because the merge
            ' step moves tables and columns into this instance, not these properties.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' Copied from the serialized schema rather than set by InitClass, which this
            ' constructor never runs. So the value can be False here even though the public
            ' constructor always sets True.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create every column, and any extra table, that
            ' the schema describes. ds holds schema only, so preserveChanges False has no rows to
            ' overwrite.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Must come after Merge. Before it the typed table has no columns, and every column
            ' field would be bound to Nothing.
            Me.InitVars
        Else
            ' Excluded-schema path: the schema text is read straight into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' On every path, rows are loaded only after the schema is in place.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so tables added or removed while restoring never reach
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Relations is the shadowing property, which returns MyBase.Relations. So the handler is
        ' attached to the same collection as in the public constructor, where MyBase is used.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' May return Nothing after the table is removed from Tables, or when a deserialized schema had
    ''' no such table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_ShzV272KazeiUriage() As T_ShzV272KazeiUriageDataTable
        Get
            ' The field is not looked up on each call. Only InitClass and InitVars assign it, so
            ' after a direct Tables.Add of a table with this name the property keeps returning the
            ' old reference until something calls InitVars.
            Return Me.tableT_ShzV272KazeiUriage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The getter and setter use only _schemaSerializationMode. The base class's own
            ' storage for this setting is never read or written by this class.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Any enum value is stored as given, with no check. InitClass writes IncludeSchema,
            ' the same value the field starts with, so a new instance reports IncludeSchema either
            ' way.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows only to attach the Hidden designer attribute; it returns the same collection as the
    ''' base.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Same object as MyBase.Tables, so code using either name sees the same tables and
            ' raises the same CollectionChanged events that SchemaChanged listens to.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Returns MyBase.Relations unchanged. InitClass creates no relations, so this
            ' collection starts empty, and only removals from it reach SchemaChanged.
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the typed schema inside BeginInit and EndInit when the base asks a derived dataset
    ''' to initialise itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' InitClass adds a new typed table by name. If the instance already holds a table named
        ' T_ShzV272KazeiUriage, the Add call inside it is rejected as a duplicate name.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Base Clone copies the schema into a new typed instance, but the typed field of the copy
    ''' stays unbound until InitVars. The serialization mode lives in a field of this class, so it
    ''' is copied by hand.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast relies on base Clone returning an instance of the runtime type, which is this
        ' class. The copy carries the schema but no rows.
        Dim cln As ShzV272KazeiUriageData = CType(MyBase.Clone,ShzV272KazeiUriageData)
        ' InitVars() is the overload that passes True, so both the copy's dataset field and every
        ' column field of its table are rebound.
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Tables and relations are left out of designer serialization; the table is reached through
    ''' T_ShzV272KazeiUriage instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' As with Tables, no designer code is written for Relations. InitClass defines none, so
        ' there would be nothing to write in any case.
        Return false
    End Function
    
    ''' <summary>
    ''' XML read. When the schema is included, everything is cleared and rebuilt as in the
    ''' deserialization constructor, so any rows and schema already in this instance are discarded.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The branch depends on whether the incoming XML carries an inline schema. It does not
        ' depend on this instance's SchemaSerializationMode property.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes every table and relation, so the typed table built by InitClass is
            ' thrown away before the incoming one is added. Rows held before the call are lost.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Unlike the deserialization constructor, ds reads the whole document, schema and rows
            ' together. The Merge below therefore brings the data in as well as the columns.
            ds.ReadXml(reader)
            If (Not (ds.Tables("T_ShzV272KazeiUriage")) Is Nothing) Then
                ' Added before Merge, so the incoming rows land in this typed table and are
                ' created as T_ShzV272KazeiUriageRow through NewRowFromBuilder, not in a plain
                ' table Merge would otherwise create.
                MyBase.Tables.Add(New T_ShzV272KazeiUriageDataTable(ds.Tables("T_ShzV272KazeiUriage")))
            End If
            ' These values come from the document and replace what InitClass set. For example, a
            ' document whose schema has CaseSensitive False leaves this dataset's CaseSensitive
            ' False after the call.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False takes the rows from ds with their states as read.
            ' MissingSchemaAction.Add creates any column or table the typed instance lacks, which
            ' here is every column.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The copy constructor left the new table's column fields Nothing. This binds the
            ' dataset field to the table just added, and its column fields to the columns Merge
            ' created.
            Me.InitVars
        Else
            ' Without a schema, the document is read into the schema InitClass already built, and
            ' InitVars rebinds afterwards.
            Me.ReadXml(reader)
            ' Reads the table reference and its column fields again, so they match whatever Tables
            ' holds once ReadXml has finished.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the schema by writing it to memory and parsing it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' A Nothing encoding makes XmlTextWriter write UTF-8. The output describes the dataset,
        ' its table, the 31 columns and the Constraint1 key.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' WriteXmlSchema leaves the position at the end. Without rewinding, XmlSchema.Read would
        ' see no content.
        stream.Position = 0
        ' With Nothing as the validation handler, an error found while the schema text is parsed
        ' is thrown as an exception rather than reported through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' InitVars() also rebinds the table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Every caller except the binary deserialization path uses this overload, so the table's
        ' column fields are refreshed together with the dataset field.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables(name) gives Nothing when no table has that name, and CType passes Nothing through
        ' unchanged. A table of that name that is a plain DataTable, not the typed class, makes
        ' the cast throw InvalidCastException.
        Me.tableT_ShzV272KazeiUriage = CType(MyBase.Tables("T_ShzV272KazeiUriage"),T_ShzV272KazeiUriageDataTable)
        ' False is passed only from the binary deserialization path, where the table has already
        ' bound its own columns.
        If (initTable = true) Then
            If (Not (Me.tableT_ShzV272KazeiUriage) Is Nothing) Then
                ' Delegates to the table's InitVars, which looks up each of its 31 columns by
                ' name. The Nothing check above covers a removed or absent table.
                Me.tableT_ShzV272KazeiUriage.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' The dataset is named and configured before the table is created and added.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' Same text as TypeDataSetId. The dataset name is also the root element name in the XML
        ' the dataset writes.
        Me.DataSetName = "ShzV272KazeiUriageData"
        ' An empty prefix writes the dataset's elements without a namespace prefix.
        Me.Prefix = ""
        ' With constraints enforced, a row with a duplicate key or a missing key part is rejected
        ' when it is added or changed.
        Me.EnforceConstraints = true
        ' Goes through the overridden property, so the value lands in _schemaSerializationMode and
        ' not in base storage.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The field is assigned before Tables.Add, so it is already bound when the add completes.
        ' The SchemaChanged handler is not attached yet and plays no part here.
        Me.tableT_ShzV272KazeiUriage = New T_ShzV272KazeiUriageDataTable()
        MyBase.Tables.Add(Me.tableT_ShzV272KazeiUriage)
        ' Set after the table is added. The table's own InitClass also sets CaseSensitive True, so
        ' dataset and table agree on a fresh instance.
        Me.CaseSensitive = true 'アンダースコア対応
    End Sub
    
    ''' <summary>
    ''' False keeps the designer from serializing the table property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ShzV272KazeiUriage() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals matter: once a table is removed, the field must stop pointing at it. InitVars
    ''' looks the table up again and sets Nothing when it is gone.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Add and Refresh actions are ignored. A table added later with this name is picked up
        ' only when InitVars runs again for some other reason.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' When the removed item is a relation, the lookup finds the same table again and the
            ' column fields are simply re-read, so the handler has no harmful effect on that path.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Hook named by XmlSchemaProviderAttribute on the class. It returns a complex type holding a
    ''' single xs:any in this dataset's namespace and makes sure the dataset schema is in xs. A
    ''' fresh instance is built only to read its namespace and schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' The public constructor runs InitClass, so ds carries the full typed schema with no rows.
        ' It is used for nothing but its namespace and its serialized schema.
        Dim ds As ShzV272KazeiUriageData = New ShzV272KazeiUriageData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' An xs:any limited to the dataset's namespace lets the dataset's XML appear as the
        ' content of this type, without the type spelling out the table.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' Built from a freshly constructed instance, so the schema reflects InitClass only, not
        ' any columns or tables added to some other instance at run time.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Contains checks by target namespace. When xs holds nothing under that namespace, the
        ' method skips straight to the Add after the If block.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 holds this dataset's serialized schema; s2 is reused for each candidate in xs.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' dsSchema is serialized once, before the loop. Each candidate is compared against
                ' these same bytes in s1.
                dsSchema.Write(s1)
                ' Only schemas in xs that share dsSchema's target namespace are enumerated.
                ' Schemas under other namespaces are never compared and never stop the Add.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2, so a candidate is never compared against leftover
                    ' bytes of the previous one.
                    s2.SetLength(0)
                    ' The candidate is written with the same Write call as dsSchema, so the
                    ' comparison works on the serialized text. Example: a candidate that writes
                    ' 1180 bytes, against 1200 in s1, fails the length test and is skipped without
                    ' a byte scan.
                    schema.Write(s2)
                    ' Lengths are compared first. Equal lengths also keep the byte loop from
                    ' reading s2 past its end.
                    If (s1.Length = s2.Length) Then
                        ' Write left both streams positioned at their end, so they are rewound
                        ' before the bytes are compared.
                        s1.Position = 0
                        ' Example: with 1200 bytes in each stream and the first difference at
                        ' offset 10, the loop stops with s1.Position at 11. The check below fails,
                        ' and the next candidate is tried.
                        s2.Position = 0
                        
                        ' Stops at the first pair of bytes that differ, or when s1 is used up.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match: type is returned and dsSchema
                        ' is not added again. The Finally block still closes both streams on this
                        ' early return.
                        If (s1.Position = s1.Length) Then
                            ' Example: s1 and a candidate both hold 1200 bytes and all 1200 reads
                            ' agree. s1.Position reaches 1200, type is returned, and xs is left as
                            ' it was.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Close runs whether the loop returns early, ends with no match, or a Write call
                ' throws.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no candidate matched, or when xs held nothing under that namespace.
        xs.Add(dsSchema)
        ' The same type object is returned on both exits. Only whether dsSchema was added to xs
        ' differs between them.
        Return type
    End Function
    
    ''' <summary>
    ''' Shared by the four typed row events; the sender is the table.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_ShzV272KazeiUriageRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzV272KazeiUriageRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class T_ShzV272KazeiUriageDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzV272KazeiUriageRow)
        
        ''' <summary>
        ''' Column fields are created in InitClass and rebound in InitVars. Both lists must stay in
        ''' step with the array in AddT_ShzV272KazeiUriageRow.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 1 in the column order: Integer, the second part of the key. AllowDBNull is False,
        ''' so an added row always has a value here.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 2, Decimal. Its flag column KazeiUriageKingaku1Kbn follows directly at index 3.
        ''' </summary>
        Private columnKazeiUriageKingaku1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Only amounts 1, 2, 4, 5, 7 and 8 have a companion Kbn column.
        ''' </summary>
        Private columnKazeiUriageKingaku1Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 4, Decimal, followed by its flag at index 5.
        ''' </summary>
        Private columnKazeiUriageKingaku2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 5, Boolean flag for the amount at index 4.
        ''' </summary>
        Private columnKazeiUriageKingaku2Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 6, Decimal with no flag column, so KazeiUriageKingaku4 comes directly after it.
        ''' </summary>
        Private columnKazeiUriageKingaku3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 7, Decimal. Its flag KazeiUriageKingaku4Kbn is at index 8.
        ''' </summary>
        Private columnKazeiUriageKingaku4 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 8, Boolean.
        ''' </summary>
        Private columnKazeiUriageKingaku4Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 9, Decimal, paired with the flag at index 10.
        ''' </summary>
        Private columnKazeiUriageKingaku5 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 10, Boolean.
        ''' </summary>
        Private columnKazeiUriageKingaku5Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 11, Decimal with no flag, so the next amount starts at index 12.
        ''' </summary>
        Private columnKazeiUriageKingaku6 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 12, Decimal, paired with the flag at index 13.
        ''' </summary>
        Private columnKazeiUriageKingaku7 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 13, Boolean.
        ''' </summary>
        Private columnKazeiUriageKingaku7Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 14, Decimal, paired with the flag at index 15.
        ''' </summary>
        Private columnKazeiUriageKingaku8 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 15, Boolean, and the last Kbn column in the order.
        ''' </summary>
        Private columnKazeiUriageKingaku8Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 16, Decimal.
        ''' </summary>
        Private columnKazeiUriageKingaku9 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 17, String. Besides JimushoID and LastUpdateUserID it is the only String column,
        ''' and it interrupts the run of amounts.
        ''' </summary>
        Private columnKazeiUriageShotokuName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 18, Decimal. The numbered amounts resume here after the String column.
        ''' </summary>
        Private columnKazeiUriageKingaku10 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 19, Decimal.
        ''' </summary>
        Private columnKazeiUriageKingaku11 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 20, Decimal.
        ''' </summary>
        Private columnKazeiUriageKingaku12 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 21, Decimal.
        ''' </summary>
        Private columnKazeiUriageKingaku13 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 22, Decimal.
        ''' </summary>
        Private columnKazeiUriageKingaku14 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 23, Decimal.
        ''' </summary>
        Private columnKazeiUriageKingaku15 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 24, Decimal.
        ''' </summary>
        Private columnKazeiUriageKingaku16 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 25, Decimal.
        ''' </summary>
        Private columnKazeiUriageKariuke As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 26, Decimal.
        ''' </summary>
        Private columnKazeiUriage16Zeikomi As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 27, Decimal, and the last amount column.
        ''' </summary>
        Private columnKazeiUriageKingaku17 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 28, Byte array. The RowVersion getter casts it directly, with no helper.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 29, String.
        ''' </summary>
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Index 30, Date, and the last column. The positional AddT_ShzV272KazeiUriageRow takes
        ''' LastUpdateTime as its final argument to match.
        ''' </summary>
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The public constructor builds the full schema. TableName is set first, so the table is
        ''' named before InitClass adds columns and the key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' TypedTableBase's constructor gives an empty table. All columns and the key come from
            ' InitClass below.
            MyBase.New
            Me.TableName = "T_ShzV272KazeiUriage"
            Me.BeginInit
            ' InitClass adds the 31 columns, Constraint1 and the AllowDBNull settings between
            ' BeginInit and EndInit, and binds each column field as it goes.
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor used when the schema arrives as XML. It takes settings from table but
        ''' no columns. table must belong to a DataSet, because table.DataSet is read without a
        ''' check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The name must match the source exactly, because the dataset's Merge finds this table
            ' by name when it brings in the columns.
            Me.TableName = table.TableName
            ' Case, locale and namespace are copied only when they differ from the owning DataSet,
            ' so values that match stay inherited from whichever DataSet this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Example: a source table with CaseSensitive True inside a DataSet with False. The
                ' value is set here explicitly, so this table stays case-sensitive after it joins
                ' this dataset.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two CultureInfo objects for the same
            ' culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' Setting Locale here makes it the table's own value, the same way CaseSensitive
                ' is handled above.
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                ' Example: a table namespace that differs from its DataSet's namespace is kept on
                ' the table, so the table writes its rows under its own namespace.
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparing against the DataSet.
            Me.Prefix = table.Prefix
            ' MinimumCapacity only presizes row storage. No rows are copied by this constructor.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary deserialization: the base restores columns and constraints, and InitVars then
        ''' binds the column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns, constraints and rows from info, but the column fields of
            ' this class stay unassigned.
            MyBase.New(info, context)
            ' Without this call every column field would stay Nothing, and each typed row
            ' accessor, which reads ColumnName from a field, would fail.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                ' Read by the row's JimushoID and NJimushoID properties. It is also the first
                ' column of Constraint1.
                Return Me.columnJimushoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                ' Read by NaibuID and NNaibuID. It is the second column of Constraint1, which is
                ' why FindByJimushoIDNaibuID passes NaibuID second.
                Return Me.columnNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku1Column() As Global.System.Data.DataColumn
            Get
                ' Used by KazeiUriageKingaku1, NKazeiUriageKingaku1, IsKazeiUriageKingaku1Null and
                ' SetKazeiUriageKingaku1Null, all through its ColumnName.
                Return Me.columnKazeiUriageKingaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                ' Used by the row's Kbn accessors, whose typed getter reads through NBool.
                Return Me.columnKazeiUriageKingaku1Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku2Column() As Global.System.Data.DataColumn
            Get
                ' Backs the amount at index 4, read through NDec by the row.
                Return Me.columnKazeiUriageKingaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku2KbnColumn() As Global.System.Data.DataColumn
            Get
                ' Backs the flag at index 5, read through NBool.
                Return Me.columnKazeiUriageKingaku2Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku3Column() As Global.System.Data.DataColumn
            Get
                ' Backs the amount at index 6. It has no companion Kbn property on the row.
                Return Me.columnKazeiUriageKingaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku4Column() As Global.System.Data.DataColumn
            Get
                ' Backs the amount at index 7.
                Return Me.columnKazeiUriageKingaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku4KbnColumn() As Global.System.Data.DataColumn
            Get
                ' Backs the flag at index 8.
                Return Me.columnKazeiUriageKingaku4Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku5Column() As Global.System.Data.DataColumn
            Get
                ' Backs the amount at index 9.
                Return Me.columnKazeiUriageKingaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku5KbnColumn() As Global.System.Data.DataColumn
            Get
                ' Backs the flag at index 10.
                Return Me.columnKazeiUriageKingaku5Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku6Column() As Global.System.Data.DataColumn
            Get
                ' Backs the amount at index 11, which has no flag.
                Return Me.columnKazeiUriageKingaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku7Column() As Global.System.Data.DataColumn
            Get
                ' Backs the amount at index 12.
                Return Me.columnKazeiUriageKingaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku7KbnColumn() As Global.System.Data.DataColumn
            Get
                ' Backs the flag at index 13.
                Return Me.columnKazeiUriageKingaku7Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku8Column() As Global.System.Data.DataColumn
            Get
                ' Backs the amount at index 14.
                Return Me.columnKazeiUriageKingaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku8KbnColumn() As Global.System.Data.DataColumn
            Get
                ' Backs the flag at index 15, the last of the six flags.
                Return Me.columnKazeiUriageKingaku8Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku9Column() As Global.System.Data.DataColumn
            Get
                ' Backs the amount at index 16.
                Return Me.columnKazeiUriageKingaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageShotokuNameColumn() As Global.System.Data.DataColumn
            Get
                ' Backs the String column at index 17. The row's KazeiUriageShotokuName getter
                ' reads it through NStr inside the StrongTypingException wrapper.
                Return Me.columnKazeiUriageShotokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku10Column() As Global.System.Data.DataColumn
            Get
                ' Backs the amount at index 18.
                Return Me.columnKazeiUriageKingaku10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku11Column() As Global.System.Data.DataColumn
            Get
                ' Backs the amount at index 19.
                Return Me.columnKazeiUriageKingaku11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku12Column() As Global.System.Data.DataColumn
            Get
                ' Backs the amount at index 20.
                Return Me.columnKazeiUriageKingaku12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku13Column() As Global.System.Data.DataColumn
            Get
                ' Backs the amount at index 21.
                Return Me.columnKazeiUriageKingaku13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku14Column() As Global.System.Data.DataColumn
            Get
                ' Backs the amount at index 22.
                Return Me.columnKazeiUriageKingaku14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku15Column() As Global.System.Data.DataColumn
            Get
                ' Backs the amount at index 23.
                Return Me.columnKazeiUriageKingaku15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku16Column() As Global.System.Data.DataColumn
            Get
                ' Backs the amount at index 24.
                Return Me.columnKazeiUriageKingaku16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKariukeColumn() As Global.System.Data.DataColumn
            Get
                ' Backs the Decimal at index 25, read through NDec like the numbered amounts.
                Return Me.columnKazeiUriageKariuke
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriage16ZeikomiColumn() As Global.System.Data.DataColumn
            Get
                ' Backs the Decimal at index 26, read through NDec.
                Return Me.columnKazeiUriage16Zeikomi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku17Column() As Global.System.Data.DataColumn
            Get
                ' Backs the last amount, at index 27.
                Return Me.columnKazeiUriageKingaku17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                ' Backs the Byte array at index 28. The row's RowVersion getter casts it directly,
                ' so DBNull there surfaces as StrongTypingException.
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                ' Backs the String at index 29, read through NStr with the rewrap.
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                ' Backs the Date at index 30, read by a direct CType to Date.
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows marked Deleted but not yet accepted. Example: three rows, one Delete call
        ''' and no AcceptChanges still gives 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' index runs from 0 to Count - 1. Rows in Deleted state are returned too, and reading
        ''' their values throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzV272KazeiUriageRow
            Get
                ' Rows(index) throws IndexOutOfRangeException below 0 or at Count and above. The
                ' cast holds because NewRowFromBuilder creates every row of this table as
                ' T_ShzV272KazeiUriageRow.
                Return CType(Me.Rows(index),T_ShzV272KazeiUriageRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging, after the base RowChanging event, and only while at least one
        ''' handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzV272KazeiUriageRowChanging As T_ShzV272KazeiUriageRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged, after the base RowChanged event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzV272KazeiUriageRowChanged As T_ShzV272KazeiUriageRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row is not yet Deleted, so handlers can still read
        ''' its values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzV272KazeiUriageRowDeleting As T_ShzV272KazeiUriageRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, when the row's values can no longer be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzV272KazeiUriageRowDeleted As T_ShzV272KazeiUriageRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_ShzV272KazeiUriageRow(ByVal row As T_ShzV272KazeiUriageRow)
            ' Rows.Add checks Constraint1 and the AllowDBNull settings before attaching the row. A
            ' row that already belongs to this or another table is rejected with an exception.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. Arguments are positional and must follow the column
        ''' order of InitClass exactly: 31 values for 31 columns, JimushoID first and LastUpdateTime
        ''' last.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ShzV272KazeiUriageRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KazeiUriageKingaku1 As Decimal,  _
                    ByVal KazeiUriageKingaku1Kbn As Boolean,  _
                    ByVal KazeiUriageKingaku2 As Decimal,  _
                    ByVal KazeiUriageKingaku2Kbn As Boolean,  _
                    ByVal KazeiUriageKingaku3 As Decimal,  _
                    ByVal KazeiUriageKingaku4 As Decimal,  _
                    ByVal KazeiUriageKingaku4Kbn As Boolean,  _
                    ByVal KazeiUriageKingaku5 As Decimal,  _
                    ByVal KazeiUriageKingaku5Kbn As Boolean,  _
                    ByVal KazeiUriageKingaku6 As Decimal,  _
                    ByVal KazeiUriageKingaku7 As Decimal,  _
                    ByVal KazeiUriageKingaku7Kbn As Boolean,  _
                    ByVal KazeiUriageKingaku8 As Decimal,  _
                    ByVal KazeiUriageKingaku8Kbn As Boolean,  _
                    ByVal KazeiUriageKingaku9 As Decimal,  _
                    ByVal KazeiUriageShotokuName As String,  _
                    ByVal KazeiUriageKingaku10 As Decimal,  _
                    ByVal KazeiUriageKingaku11 As Decimal,  _
                    ByVal KazeiUriageKingaku12 As Decimal,  _
                    ByVal KazeiUriageKingaku13 As Decimal,  _
                    ByVal KazeiUriageKingaku14 As Decimal,  _
                    ByVal KazeiUriageKingaku15 As Decimal,  _
                    ByVal KazeiUriageKingaku16 As Decimal,  _
                    ByVal KazeiUriageKariuke As Decimal,  _
                    ByVal KazeiUriage16Zeikomi As Decimal,  _
                    ByVal KazeiUriageKingaku17 As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzV272KazeiUriageRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds. The row
            ' is detached, so the ItemArray write below triggers no key check.
            Dim rowT_ShzV272KazeiUriageRow As T_ShzV272KazeiUriageRow = CType(Me.NewRow,T_ShzV272KazeiUriageRow)
            ' ItemArray assigns by index. Inserting or reordering a column in InitClass without
            ' changing this array shifts every later value by one place. A shift between two
            ' Decimal columns goes unnoticed; a shift onto a column of another type may throw on
            ' conversion.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KazeiUriageKingaku1, KazeiUriageKingaku1Kbn, KazeiUriageKingaku2, KazeiUriageKingaku2Kbn, KazeiUriageKingaku3, KazeiUriageKingaku4, KazeiUriageKingaku4Kbn, KazeiUriageKingaku5, KazeiUriageKingaku5Kbn, KazeiUriageKingaku6, KazeiUriageKingaku7, KazeiUriageKingaku7Kbn, KazeiUriageKingaku8, KazeiUriageKingaku8Kbn, KazeiUriageKingaku9, KazeiUriageShotokuName, KazeiUriageKingaku10, KazeiUriageKingaku11, KazeiUriageKingaku12, KazeiUriageKingaku13, KazeiUriageKingaku14, KazeiUriageKingaku15, KazeiUriageKingaku16, KazeiUriageKariuke, KazeiUriage16Zeikomi, KazeiUriageKingaku17, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' The values are set while the row is still detached, so the key is not checked yet.
            rowT_ShzV272KazeiUriageRow.ItemArray = columnValuesArray
            ' Add checks the key. A second row with the same JimushoID and NaibuID throws
            ' ConstraintException and is not added; a Nothing key value throws as well.
            Me.Rows.Add(rowT_ShzV272KazeiUriageRow)
            ' Returned after Add, so the caller holds the attached row and can still change it.
            ' Such changes are then checked against the key straight away.
            Return rowT_ShzV272KazeiUriageRow
        End Function
        
        ''' <summary>
        ''' Lookup by the primary key set in InitClass; returns Nothing when no row has both values.
        ''' The arguments go in key-column order, JimushoID then NaibuID. Example: ("A01", 5) does
        ''' not find a row keyed ("a01", 5).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzV272KazeiUriageRow
            ' Rows.Find uses the primary key Constraint1 set, compares under the table's
            ' CaseSensitive True, and needs exactly two values in key order.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzV272KazeiUriageRow)
        End Function
        
        ''' <summary>
        ''' Base Clone copies the schema into a new instance made by CreateInstance; the copy's
        ''' column fields stay unbound until InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because base Clone builds the new table through CreateInstance, which
            ' returns this class.
            Dim cln As T_ShzV272KazeiUriageDataTable = CType(MyBase.Clone,T_ShzV272KazeiUriageDataTable)
            ' Binds the copy's 31 column fields. Without it, every typed accessor on rows of the
            ' copy would fail on a Nothing column.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets Clone and Copy produce this typed class rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Runs the public constructor, so the new instance begins with the schema its own
            ' InitClass builds.
            Return New T_ShzV272KazeiUriageDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each field by column name. A name missing from Columns leaves its field Nothing,
        ''' and every row accessor for that column then fails when it reads ColumnName. The names
        ''' must match InitClass exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is found by name, so a column may sit at any position. Only InitClass and
            ' the positional ItemArray in AddT_ShzV272KazeiUriageRow rely on fixed indexes.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKazeiUriageKingaku1 = MyBase.Columns("KazeiUriageKingaku1")
            Me.columnKazeiUriageKingaku1Kbn = MyBase.Columns("KazeiUriageKingaku1Kbn")
            Me.columnKazeiUriageKingaku2 = MyBase.Columns("KazeiUriageKingaku2")
            Me.columnKazeiUriageKingaku2Kbn = MyBase.Columns("KazeiUriageKingaku2Kbn")
            Me.columnKazeiUriageKingaku3 = MyBase.Columns("KazeiUriageKingaku3")
            Me.columnKazeiUriageKingaku4 = MyBase.Columns("KazeiUriageKingaku4")
            Me.columnKazeiUriageKingaku4Kbn = MyBase.Columns("KazeiUriageKingaku4Kbn")
            Me.columnKazeiUriageKingaku5 = MyBase.Columns("KazeiUriageKingaku5")
            Me.columnKazeiUriageKingaku5Kbn = MyBase.Columns("KazeiUriageKingaku5Kbn")
            Me.columnKazeiUriageKingaku6 = MyBase.Columns("KazeiUriageKingaku6")
            Me.columnKazeiUriageKingaku7 = MyBase.Columns("KazeiUriageKingaku7")
            Me.columnKazeiUriageKingaku7Kbn = MyBase.Columns("KazeiUriageKingaku7Kbn")
            Me.columnKazeiUriageKingaku8 = MyBase.Columns("KazeiUriageKingaku8")
            Me.columnKazeiUriageKingaku8Kbn = MyBase.Columns("KazeiUriageKingaku8Kbn")
            Me.columnKazeiUriageKingaku9 = MyBase.Columns("KazeiUriageKingaku9")
            Me.columnKazeiUriageShotokuName = MyBase.Columns("KazeiUriageShotokuName")
            Me.columnKazeiUriageKingaku10 = MyBase.Columns("KazeiUriageKingaku10")
            Me.columnKazeiUriageKingaku11 = MyBase.Columns("KazeiUriageKingaku11")
            Me.columnKazeiUriageKingaku12 = MyBase.Columns("KazeiUriageKingaku12")
            Me.columnKazeiUriageKingaku13 = MyBase.Columns("KazeiUriageKingaku13")
            Me.columnKazeiUriageKingaku14 = MyBase.Columns("KazeiUriageKingaku14")
            Me.columnKazeiUriageKingaku15 = MyBase.Columns("KazeiUriageKingaku15")
            Me.columnKazeiUriageKingaku16 = MyBase.Columns("KazeiUriageKingaku16")
            Me.columnKazeiUriageKariuke = MyBase.Columns("KazeiUriageKariuke")
            Me.columnKazeiUriage16Zeikomi = MyBase.Columns("KazeiUriage16Zeikomi")
            Me.columnKazeiUriageKingaku17 = MyBase.Columns("KazeiUriageKingaku17")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Builds the schema: 31 columns in a fixed order, then the key. ItemArray and the
        ''' positional AddT_ShzV272KazeiUriageRow both rely on that order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created with no expression and MappingType.Element, so it is written
            ' as a child element in XML. Adding it at once fixes its index in the order.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKazeiUriageKingaku1 = New Global.System.Data.DataColumn("KazeiUriageKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1)
            ' The Boolean flag is added right after its amount, so amount and flag sit at adjacent
            ' indexes 2 and 3, and the same holds for the later pairs.
            Me.columnKazeiUriageKingaku1Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1Kbn)
            Me.columnKazeiUriageKingaku2 = New Global.System.Data.DataColumn("KazeiUriageKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2)
            Me.columnKazeiUriageKingaku2Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2Kbn)
            ' KazeiUriageKingaku3 has no flag, so the amount-and-flag pairing breaks here: index 6
            ' is followed directly by KazeiUriageKingaku4 at index 7.
            Me.columnKazeiUriageKingaku3 = New Global.System.Data.DataColumn("KazeiUriageKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3)
            Me.columnKazeiUriageKingaku4 = New Global.System.Data.DataColumn("KazeiUriageKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku4)
            Me.columnKazeiUriageKingaku4Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku4Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku4Kbn)
            Me.columnKazeiUriageKingaku5 = New Global.System.Data.DataColumn("KazeiUriageKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku5)
            Me.columnKazeiUriageKingaku5Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku5Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku5Kbn)
            Me.columnKazeiUriageKingaku6 = New Global.System.Data.DataColumn("KazeiUriageKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku6)
            Me.columnKazeiUriageKingaku7 = New Global.System.Data.DataColumn("KazeiUriageKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku7)
            Me.columnKazeiUriageKingaku7Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku7Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku7Kbn)
            Me.columnKazeiUriageKingaku8 = New Global.System.Data.DataColumn("KazeiUriageKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku8)
            Me.columnKazeiUriageKingaku8Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku8Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku8Kbn)
            Me.columnKazeiUriageKingaku9 = New Global.System.Data.DataColumn("KazeiUriageKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku9)
            ' A String column among the Decimal amounts. ItemArray expects text at index 17, and
            ' the positional Add passes KazeiUriageShotokuName in that place.
            Me.columnKazeiUriageShotokuName = New Global.System.Data.DataColumn("KazeiUriageShotokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageShotokuName)
            Me.columnKazeiUriageKingaku10 = New Global.System.Data.DataColumn("KazeiUriageKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku10)
            Me.columnKazeiUriageKingaku11 = New Global.System.Data.DataColumn("KazeiUriageKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku11)
            Me.columnKazeiUriageKingaku12 = New Global.System.Data.DataColumn("KazeiUriageKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku12)
            Me.columnKazeiUriageKingaku13 = New Global.System.Data.DataColumn("KazeiUriageKingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku13)
            Me.columnKazeiUriageKingaku14 = New Global.System.Data.DataColumn("KazeiUriageKingaku14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku14)
            Me.columnKazeiUriageKingaku15 = New Global.System.Data.DataColumn("KazeiUriageKingaku15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku15)
            Me.columnKazeiUriageKingaku16 = New Global.System.Data.DataColumn("KazeiUriageKingaku16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku16)
            Me.columnKazeiUriageKariuke = New Global.System.Data.DataColumn("KazeiUriageKariuke", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKariuke)
            Me.columnKazeiUriage16Zeikomi = New Global.System.Data.DataColumn("KazeiUriage16Zeikomi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage16Zeikomi)
            Me.columnKazeiUriageKingaku17 = New Global.System.Data.DataColumn("KazeiUriageKingaku17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku17)
            ' Stored as a raw Byte array; the RowVersion getter casts it back directly.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            ' The Date column, added last at index 30. LastUpdateTime is the last argument of the
            ' positional Add.
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' isPrimaryKey True makes these two columns the table's PrimaryKey, which Rows.Find
            ' uses. Example: rows ("A01", 5) and ("A01", 6) can both exist, but a second ("A01",
            ' 5) is rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' Both key columns reject DBNull. A row from NewT_ShzV272KazeiUriageRow must get both
            ' values before it is added.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            ' Key comparison is case-sensitive, so "A01" and "a01" with the same NaibuID count as
            ' two different keys.
            Me.CaseSensitive = true 'アンダースコア対応
        End Sub
        
        ''' <summary>
        ''' The returned row is detached and every column is DBNull. Set JimushoID and NaibuID
        ''' before adding it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_ShzV272KazeiUriageRow() As T_ShzV272KazeiUriageRow
            Return CType(Me.NewRow,T_ShzV272KazeiUriageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this, as do the rows created while data is loaded or merged. That is
            ' what makes every row in this table a T_ShzV272KazeiUriageRow.
            Return New T_ShzV272KazeiUriageRow(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same class that NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzV272KazeiUriageRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, then the typed event. The typed event is raised only when a
        ''' handler is attached, which also avoids building the argument object when nobody listens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' T_ShzV272KazeiUriageRowChangedEvent is the backing delegate Visual Basic declares
            ' for the event. It is Nothing when no handler is attached.
            If (Not (Me.T_ShzV272KazeiUriageRowChangedEvent) Is Nothing) Then
                ' A new argument object is built for each raise. It carries the base event's row,
                ' cast to the typed row, and its action unchanged, for example Add for a new row
                ' or Change for an edit.
                RaiseEvent T_ShzV272KazeiUriageRowChanged(Me, New T_ShzV272KazeiUriageRowChangeEvent(CType(e.Row,T_ShzV272KazeiUriageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order and guard as OnRowChanged. A handler that throws here stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' MyBase.OnRowChanging runs first, so handlers on the base RowChanging event see the
            ' change before typed handlers do.
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzV272KazeiUriageRowChangingEvent) Is Nothing) Then
                ' The argument wraps e.Row and e.Action as they are. No copy of the row is taken,
                ' so handlers see the live row.
                RaiseEvent T_ShzV272KazeiUriageRowChanging(Me, New T_ShzV272KazeiUriageRowChangeEvent(CType(e.Row,T_ShzV272KazeiUriageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for deletions; the row is already in Deleted state when this event is
        ''' raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base RowDeleted event fires first, then the typed one.
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzV272KazeiUriageRowDeletedEvent) Is Nothing) Then
                ' The row in the argument is in Deleted state. Reading its typed properties
                ' throws, so handlers should use only Action and the row's RowState.
                RaiseEvent T_ShzV272KazeiUriageRowDeleted(Me, New T_ShzV272KazeiUriageRowChangeEvent(CType(e.Row,T_ShzV272KazeiUriageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted; a handler that throws stops the deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base RowDeleting handlers have already run by the time typed handlers are
            ' called.
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzV272KazeiUriageRowDeletingEvent) Is Nothing) Then
                ' Handlers can still read the row's values here, because the row has not yet been
                ' marked Deleted.
                RaiseEvent T_ShzV272KazeiUriageRowDeleting(Me, New T_ShzV272KazeiUriageRowChangeEvent(CType(e.Row,T_ShzV272KazeiUriageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so GetChanges will not
        ''' report it. Use the row's Delete method when the deletion has to be carried on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzV272KazeiUriageRow(ByVal row As T_ShzV272KazeiUriageRow)
            ' Remove still goes through the delete step, so OnRowDeleting and OnRowDeleted run and
            ' the typed Deleting and Deleted events are raised, before the row is dropped.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Table-level schema provider. The returned type allows any number of lax elements
        ''' followed by one required element in the diffgram namespace. Its two fixed attributes
        ''' carry the dataset namespace and the table type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A full dataset is built only to read its namespace and serialized schema. The table
            ' instance inside it is not used.
            Dim ds As ShzV272KazeiUriageData = New ShzV272KazeiUriageData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' XmlSchema.Namespace is the XML Schema namespace itself, so this first particle
            ' admits inline schema elements ahead of the data.
            any1.Namespace = Global.System.Xml.Schema.XmlSchema.Namespace
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this particle optional and
            ' unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates a matched element when a declaration for it is known and
            ' accepts it otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The table's rows travel in diffgram form; MinOccurs 1 makes that element required.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Unlike any1, MaxOccurs keeps its default of 1, so exactly one diffgram element is
            ' expected after the optional schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue means a document may carry only this value in the namespace attribute, so
            ' it is tied to a freshly built dataset's namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Must stay equal to this table's class name.
            attribute2.FixedValue = "T_ShzV272KazeiUriageDataTable"
            type.Attributes.Add(attribute2)
            ' The particle order is any1 then any2, so schema elements, if any, must come before
            ' the diffgram element.
            type.Particle = sequence
            ' Same schema text as the dataset-level provider yields, since both read it from a
            ' freshly built instance.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in GetTypedDataSetGenerator's sibling GetTypedDataSetSchema.
            ' dsSchema is added to xs only when the comparison loop finds no matching candidate
            ' under its namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The whole dataset schema, not a table-only schema, is what gets compared
                    ' here and added to xs below.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating to zero also moves Position back to 0, so the candidate's
                        ' Write starts at the beginning of s2.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            ' s1 is rewound for each candidate because the previous scan left it
                            ' partway through or at its end.
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The end of s1 counts as a match and returns without adding; the
                            ' streams are closed by Finally.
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
            ' Reached only when no candidate matched or xs had nothing under the namespace. A
            ' match found above returns without touching xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T_ShzV272KazeiUriageRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor and never reassigned, so it keeps pointing at the table the
        ''' row was built for, even after the row is removed.
        ''' </summary>
        Private tableT_ShzV272KazeiUriage As T_ShzV272KazeiUriageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The DataRowBuilder carries the owning table. The base constructor ties the row to
            ' that table, and the row starts detached.
            MyBase.New(rb)
            ' The typed table is cached once per row. Every accessor below reaches its column
            ' through this reference and looks it up by the current ColumnName.
            Me.tableT_ShzV272KazeiUriage = CType(Me.Table,T_ShzV272KazeiUriageDataTable)
        End Sub
        
        ''' <summary>
        ''' Assigning DBNull.Value here throws, because this key column has AllowDBNull False. The
        ''' same holds for NNaibuID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                ' Returns the raw value as Object: a String once set, or DBNull on a new row whose
                ' JimushoID was never given.
                Return Me(Me.tableT_ShzV272KazeiUriage.JimushoIDColumn.ColumnName)
            End Get
            Set
                ' With Option Strict Off any Object is accepted. The column converts it to its
                ' String type or throws.
                Me(Me.tableT_ShzV272KazeiUriage.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Goes through NStr with no StrongTypingException wrapper, so anything NStr raises reaches
        ''' the caller unchanged. On a row already in the table, the setter writes the key and is
        ''' checked against the unique key at once.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                ' Example: for a row keyed ("A01", 5) this returns "A01". What a DBNull value
                ' becomes is decided by NStr.
                Return NStr(Me(Me.tableT_ShzV272KazeiUriage.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                ' On an attached row this raises the change events and checks Constraint1 at once.
                ' Example: changing "A01" to "B01" fails when a row ("B01", same NaibuID) already
                ' exists.
                Me(Me.tableT_ShzV272KazeiUriage.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                ' Raw value: a boxed Integer, or DBNull until NaibuID is set.
                Return Me(Me.tableT_ShzV272KazeiUriage.NaibuIDColumn.ColumnName)
            End Get
            Set
                ' The column converts what it is given. Example: assigning a boxed Long 7 stores
                ' Integer 7, while a value that cannot be converted throws.
                Me(Me.tableT_ShzV272KazeiUriage.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same shape as JimushoID, through NInt. Setting a NaibuID that another row already uses
        ''' with the same JimushoID throws for a row that belongs to the table.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                ' NInt turns the raw value into the Integer returned. There is no Try block, so
                ' nothing here is rewrapped.
                Return NInt(Me(Me.tableT_ShzV272KazeiUriage.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                ' Example: changing NaibuID from 5 to 6 on row ("A01", 5) rekeys it as ("A01", 6).
                ' FindByJimushoIDNaibuID("A01", 5) then returns Nothing.
                Me(Me.tableT_ShzV272KazeiUriage.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The properties whose names start with N read and write the raw column value as Object. A
        ''' null column reads as DBNull.Value, and assigning DBNull.Value clears it. The rest of the
        ''' N properties follow this pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1() As Object
            Get
                ' A boxed Decimal when set, DBNull when not. No replacement helper is applied on
                ' this path.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku1Column.ColumnName)
            End Get
            Set
                ' The column converts the assigned Object. Example: a boxed Integer 125 is stored
                ' as Decimal 125, and a value the column cannot convert throws.
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The read passes through NDec. Only an InvalidCastException raised there is rewrapped as
        ''' StrongTypingException, and the original is kept as InnerException. The message text is
        ''' fixed for the column whatever the cause. What a DBNull value reads as is up to NDec, so
        ''' use IsKazeiUriageKingaku1Null to test for DBNull itself.
        ''' </summary>
        Public Property KazeiUriageKingaku1() As Decimal
            Get
                Try 
                    ' NDec converts the raw value. Only an InvalidCastException raised in it
                    ' reaches the Catch below; any other exception passes through unchanged.
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writes the Decimal as given. To store DBNull, use SetKazeiUriageKingaku1Null or
                ' assign DBNull.Value to NKazeiUriageKingaku1.
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1Kbn() As Object
            Get
                ' A boxed Boolean or DBNull, with no helper applied.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName)
            End Get
            Set
                ' Example: assigning DBNull.Value here makes IsKazeiUriageKingaku1KbnNull return
                ' True afterwards.
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Read through NBool, with the same rewrap rule as the amounts.
        ''' IsKazeiUriageKingaku1KbnNull tells DBNull apart from a stored False.
        ''' </summary>
        Public Property KazeiUriageKingaku1Kbn() As Boolean
            Get
                Try 
                    ' The raw Object is passed to NBool unchanged. The getter adds only the
                    ' InvalidCastException rewrap.
                    Return NBool(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Writes False as a real value, so IsKazeiUriageKingaku1KbnNull then returns
                ' False.
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2() As Object
            Get
                ' Raw value of the amount at index 4.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same rules as KazeiUriageKingaku1. Every Decimal getter down to KazeiUriageKingaku17,
        ''' including KazeiUriageKariuke and KazeiUriage16Zeikomi, follows them.
        ''' </summary>
        Public Property KazeiUriageKingaku2() As Decimal
            Get
                Try 
                    ' Reads by ColumnName through the indexer, converts with NDec, and rewraps
                    ' only an InvalidCastException.
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2Kbn() As Object
            Get
                ' Raw value of the flag at index 5, a boxed Boolean or DBNull.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same shape as KazeiUriageKingaku1Kbn, for the flag at index 5. Its message names
        ''' KazeiUriageKingaku2Kbn.
        ''' </summary>
        Public Property KazeiUriageKingaku2Kbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku2Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3() As Object
            Get
                ' Raw value at index 6. This amount has no Kbn column, so no flag accessors follow
                ' it.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku3() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku4() As Object
            Get
                ' Raw value of the amount at index 7.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku4() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku4Kbn() As Object
            Get
                ' Raw value of the flag at index 8.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' NBool read with the rewrap. IsKazeiUriageKingaku4KbnNull tells a stored False apart from
        ''' DBNull.
        ''' </summary>
        Public Property KazeiUriageKingaku4Kbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku4Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku5() As Object
            Get
                ' Raw value of the amount at index 9.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku5() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku5Kbn() As Object
            Get
                ' Raw value of the flag at index 10.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku5Kbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku5Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku6() As Object
            Get
                ' Raw value of the amount at index 11, which has no flag.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku6() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku7() As Object
            Get
                ' Raw value of the amount at index 12.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku7() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku7Kbn() As Object
            Get
                ' Raw value of the flag at index 13.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku7KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku7KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku7Kbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku7KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku7Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku7KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku8() As Object
            Get
                ' Raw value of the amount at index 14.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku8() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku8Kbn() As Object
            Get
                ' Raw value of the flag at index 15.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku8KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku8KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku8Kbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku8KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku8Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku8KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku9() As Object
            Get
                ' Raw value of the amount at index 16.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku9() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageShotokuName() As Object
            Get
                ' Raw value of the String at index 17. DBNull here is what
                ' SetKazeiUriageShotokuNameNull writes.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageShotokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageShotokuNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike JimushoID, this String getter rewraps an InvalidCastException from NStr.
        ''' LastUpdateUserID follows the same rule.
        ''' </summary>
        Public Property KazeiUriageShotokuName() As String
            Get
                Try 
                    ' NStr converts the raw value. Only its InvalidCastException is rewrapped,
                    ' while JimushoID lets everything pass through.
                    Return NStr(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageShotokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageShotokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the String as given. Assigning DBNull.Value through
                ' NKazeiUriageShotokuName is the way to clear it, apart from
                ' SetKazeiUriageShotokuNameNull.
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku10() As Object
            Get
                ' Raw value of the amount at index 18.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku10Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku10() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku11() As Object
            Get
                ' Raw value of the amount at index 19.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku11Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku11() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku11' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku12() As Object
            Get
                ' Raw value of the amount at index 20.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku12Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku12() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku12' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku13() As Object
            Get
                ' Raw value of the amount at index 21.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku13Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku13() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku13' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku14() As Object
            Get
                ' Raw value of the amount at index 22.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku14Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku14() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku14' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku15() As Object
            Get
                ' Raw value of the amount at index 23.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku15Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku15() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku15' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku16() As Object
            Get
                ' Raw value of the amount at index 24.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku16Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku16Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku16() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku16' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKariuke() As Object
            Get
                ' Raw value of the Decimal at index 25.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKariukeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKariukeColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKariuke() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKariukeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKariuke' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKariukeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage16Zeikomi() As Object
            Get
                ' Raw value of the Decimal at index 26.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriage16ZeikomiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriage16ZeikomiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriage16Zeikomi() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriage16ZeikomiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriage16Zeikomi' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriage16ZeikomiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku17() As Object
            Get
                ' Raw value of the last amount, at index 27.
                Return Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku17Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku17Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageKingaku17() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'KazeiUriageKingaku17' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                ' The raw Byte array, or DBNull. Reading through this property avoids the
                ' exception the typed getter throws on DBNull.
                Return Me(Me.tableT_ShzV272KazeiUriage.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' RowVersion is cast directly with CType, with no replacement helper. A DBNull value
        ''' throws InvalidCastException, which surfaces as StrongTypingException. This happens, for
        ''' instance, on a new row that was never filled. Call IsRowVersionNull first.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' A direct CType with no helper: a stored Byte array comes back as that array,
                    ' and DBNull fails the cast and is rewrapped below.
                    Return CType(Me(Me.tableT_ShzV272KazeiUriage.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                ' Stores the array as given. A Nothing array is written to the column as Nothing;
                ' nothing in this setter turns it into DBNull.
                Me(Me.tableT_ShzV272KazeiUriage.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                ' Raw value of the String at index 29, or DBNull.
                Return Me(Me.tableT_ShzV272KazeiUriage.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try 
                    ' Read through NStr with the same rewrap as KazeiUriageShotokuName.
                    Return NStr(Me(Me.tableT_ShzV272KazeiUriage.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzV272KazeiUriage.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                ' The raw Date, or DBNull. Test this, or call IsLastUpdateTimeNull, before reading
                ' LastUpdateTime on a row that may be unfilled.
                Return Me(Me.tableT_ShzV272KazeiUriage.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272KazeiUriage.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' LastUpdateTime is also cast directly, so a DBNull value throws StrongTypingException
        ''' instead of yielding a Date. Call IsLastUpdateTimeNull first.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    ' A direct CType to Date, with no helper: a stored Date comes back unchanged,
                    ' and DBNull fails the cast and is rewrapped below.
                    Return CType(Me(Me.tableT_ShzV272KazeiUriage.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiUriage' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableT_ShzV272KazeiUriage.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks only for DBNull; the typed getter is the way to read the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku1Null() As Boolean
            ' IsNull reads the row's current value by column name. On a row in Deleted state it
            ' throws instead of answering.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku1Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' The Set...Null methods write DBNull. They exist only for non-key columns, because
        ''' JimushoID and NaibuID reject DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku1Null()
            ' Convert.DBNull is the same object as DBNull.Value. On a row already in the table,
            ' the write raises RowChanging and RowChanged like any other assignment.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku1KbnNull() As Boolean
            ' Example: after SetKazeiUriageKingaku1KbnNull this returns True; after assigning
            ' False it returns False.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku1KbnNull()
            ' Clears only the flag. The amount at index 2 keeps its value.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku2Null() As Boolean
            ' True only while the amount at index 4 holds DBNull.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku2Null()
            ' Clears the amount at index 4 and leaves its flag at index 5 untouched.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku2KbnNull() As Boolean
            ' Example: a new row that was never filled returns True here, since NewRow leaves
            ' every column DBNull.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku2KbnNull()
            ' Clears the flag at index 5.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku3Null() As Boolean
            ' Tests the amount at index 6, which has no flag to test alongside it.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku3Null()
            ' Clears the amount at index 6.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku4Null() As Boolean
            ' Tests the amount at index 7.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku4Null()
            ' Clears the amount at index 7 and leaves KazeiUriageKingaku4Kbn as it is.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku4KbnNull() As Boolean
            ' Tests the flag at index 8.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku4KbnNull()
            ' Clears the flag at index 8.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku5Null() As Boolean
            ' Tests the amount at index 9.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku5Null()
            ' Clears the amount at index 9.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku5KbnNull() As Boolean
            ' Tests the flag at index 10.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku5KbnNull()
            ' Clears the flag at index 10.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku6Null() As Boolean
            ' Tests the amount at index 11.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku6Null()
            ' Clears the amount at index 11.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku7Null() As Boolean
            ' Tests the amount at index 12.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku7Null()
            ' Clears the amount at index 12.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku7KbnNull() As Boolean
            ' Tests the flag at index 13.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku7KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku7KbnNull()
            ' Clears the flag at index 13.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku7KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku8Null() As Boolean
            ' Tests the amount at index 14.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku8Null()
            ' Clears the amount at index 14.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku8KbnNull() As Boolean
            ' Tests the flag at index 15.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku8KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku8KbnNull()
            ' Clears the flag at index 15.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku8KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku9Null() As Boolean
            ' Tests the amount at index 16.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku9Null()
            ' Clears the amount at index 16.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageShotokuNameNull() As Boolean
            ' Tests the String at index 17. An empty string is a stored value, not DBNull, so it
            ' makes this return False.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageShotokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageShotokuNameNull()
            ' Clears the String at index 17.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageShotokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku10Null() As Boolean
            ' Tests the amount at index 18.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku10Null()
            ' Clears the amount at index 18.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku11Null() As Boolean
            ' Tests the amount at index 19.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku11Null()
            ' Clears the amount at index 19.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku12Null() As Boolean
            ' Tests the amount at index 20.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku12Null()
            ' Clears the amount at index 20.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku13Null() As Boolean
            ' Tests the amount at index 21.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku13Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku13Null()
            ' Clears the amount at index 21.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku14Null() As Boolean
            ' Tests the amount at index 22.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku14Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku14Null()
            ' Clears the amount at index 22.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku14Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku15Null() As Boolean
            ' Tests the amount at index 23.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku15Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku15Null()
            ' Clears the amount at index 23.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku15Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku16Null() As Boolean
            ' Tests the amount at index 24.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku16Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku16Null()
            ' Clears the amount at index 24.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku16Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKariukeNull() As Boolean
            ' Tests the Decimal at index 25.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKariukeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKariukeNull()
            ' Clears the Decimal at index 25.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKariukeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriage16ZeikomiNull() As Boolean
            ' Tests the Decimal at index 26.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriage16ZeikomiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriage16ZeikomiNull()
            ' Clears the Decimal at index 26.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriage16ZeikomiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku17Null() As Boolean
            ' Tests the last amount, at index 27.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku17Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku17Null()
            ' Clears the amount at index 27.
            Me(Me.tableT_ShzV272KazeiUriage.KazeiUriageKingaku17Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            ' A new row from NewT_ShzV272KazeiUriageRow returns True here until RowVersion is
            ' assigned. Checking it avoids the exception from the RowVersion getter.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            ' After this call IsRowVersionNull returns True, and the RowVersion getter throws
            ' until a Byte array is stored again.
            Me(Me.tableT_ShzV272KazeiUriage.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            ' Tests the String at index 29.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            ' This column accepts DBNull. Only the two key columns lack a Set...Null method.
            Me(Me.tableT_ShzV272KazeiUriage.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            ' Tests the Date at index 30. Call it before LastUpdateTime, whose getter throws on
            ' DBNull.
            Return Me.IsNull(Me.tableT_ShzV272KazeiUriage.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            ' Clears the Date at index 30, after which the LastUpdateTime getter throws until a
            ' Date is stored.
            Me(Me.tableT_ShzV272KazeiUriage.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class T_ShzV272KazeiUriageRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Assigned only in the constructor and exposed only through the read-only Row property.
        ''' </summary>
        Private eventRow As T_ShzV272KazeiUriageRow
        
        ''' <summary>
        ''' Assigned only in the constructor. It keeps the action the table passed when raising the
        ''' event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Holds the row itself, not a copy, so reading Row later shows its current values. Action
        ''' records what happened when the event was raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As T_ShzV272KazeiUriageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Keeps a reference to the live row. Changes made to it after the event show through
            ' Row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As T_ShzV272KazeiUriageRow
            Get
                ' The row may be in Deleted state when the argument comes from the Deleted event,
                ' and reading its values then throws.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Copied from e.Action in the table's On... methods, for example Delete for both
                ' deletion events.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
