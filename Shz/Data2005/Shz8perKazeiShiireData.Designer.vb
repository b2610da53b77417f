'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Shz8perKazeiShiireData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class Shz8perKazeiShiireData
    Inherits Global.System.Data.DataSet

    Public Const TypeDataSetId As String = "Shz8perKazeiShiireData"

    Private tableT_Shz8perKazeiShiire As T_Shz8perKazeiShiireDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("T_Shz8perKazeiShiire")) Is Nothing) Then
                MyBase.Tables.Add(New T_Shz8perKazeiShiireDataTable(ds.Tables("T_Shz8perKazeiShiire")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_Shz8perKazeiShiire() As T_Shz8perKazeiShiireDataTable
        Get
            Return Me.tableT_Shz8perKazeiShiire
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Shz8perKazeiShiireData = CType(MyBase.Clone,Shz8perKazeiShiireData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("T_Shz8perKazeiShiire")) Is Nothing) Then
                MyBase.Tables.Add(New T_Shz8perKazeiShiireDataTable(ds.Tables("T_Shz8perKazeiShiire")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_Shz8perKazeiShiire = CType(MyBase.Tables("T_Shz8perKazeiShiire"),T_Shz8perKazeiShiireDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Shz8perKazeiShiire) Is Nothing) Then
                Me.tableT_Shz8perKazeiShiire.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Shz8perKazeiShiireData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_Shz8perKazeiShiire = New T_Shz8perKazeiShiireDataTable()
        MyBase.Tables.Add(Me.tableT_Shz8perKazeiShiire)
        Me.CaseSensitive = true
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_Shz8perKazeiShiire() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Shz8perKazeiShiireData = New Shz8perKazeiShiireData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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

                        Do While ((s1.Position <> s1.Length)  _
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_Shz8perKazeiShiireRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz8perKazeiShiireRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class T_Shz8perKazeiShiireDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz8perKazeiShiireRow)

        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnKazeiShiireZeiTekiyoKbn As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku1 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku1Kbn As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku2 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku2Kbn As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku3 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku3B As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku3BKbn As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku3C As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku3CKbn As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku4 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku4Kbn As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku5 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku5Kbn As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku6 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku6B As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku6BKbn As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku6C As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku6CKbn As Global.System.Data.DataColumn

        Private columnKazeiShiireShotokuName As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku7 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku8 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku9 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku9B As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku9C As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku10 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku11 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku12 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku12B As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku12C As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku13 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku13B As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku13C As Global.System.Data.DataColumn

        Private columnKazeiShiireKaribarai14 As Global.System.Data.DataColumn

        Private columnKazeiShiireZeikomi14 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku14 As Global.System.Data.DataColumn

        Private columnKazeiShiireKaribarai15 As Global.System.Data.DataColumn

        Private columnKazeiShiireZeikomi15 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku15 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku16 As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz8perKazeiShiire"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireZeiTekiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireZeiTekiyoKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku1Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku2Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku3BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3BKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku3CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3CKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku4KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku4Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku5KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku5Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku6B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku6BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku6BKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku6CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku6C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku6CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku6CKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireShotokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireShotokuName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku9B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku9C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku12B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku12C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku13B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku13C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKaribarai14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKaribarai14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireZeikomi14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireZeikomi14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKaribarai15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKaribarai15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireZeikomi15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireZeikomi15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShiireKingaku16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku16
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz8perKazeiShiireRow
            Get
                Return CType(Me.Rows(index),T_Shz8perKazeiShiireRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perKazeiShiireRowChanging As T_Shz8perKazeiShiireRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perKazeiShiireRowChanged As T_Shz8perKazeiShiireRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perKazeiShiireRowDeleting As T_Shz8perKazeiShiireRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perKazeiShiireRowDeleted As T_Shz8perKazeiShiireRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_Shz8perKazeiShiireRow(ByVal row As T_Shz8perKazeiShiireRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_Shz8perKazeiShiireRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KazeiShiireZeiTekiyoKbn As String, ByVal KazeiShiireKingaku1 As Decimal, ByVal KazeiShiireKingaku1Kbn As Boolean, ByVal KazeiShiireKingaku2 As Decimal, ByVal KazeiShiireKingaku2Kbn As Boolean, ByVal KazeiShiireKingaku3 As Decimal, ByVal KazeiShiireKingaku3B As Decimal, ByVal KazeiShiireKingaku3BKbn As Boolean, ByVal KazeiShiireKingaku3C As Decimal, ByVal KazeiShiireKingaku3CKbn As Boolean, ByVal KazeiShiireKingaku4 As Decimal, ByVal KazeiShiireKingaku4Kbn As Boolean, ByVal KazeiShiireKingaku5 As Decimal, ByVal KazeiShiireKingaku5Kbn As Boolean, ByVal KazeiShiireKingaku6 As Decimal, ByVal KazeiShiireKingaku6B As Decimal, ByVal KazeiShiireKingaku6BKbn As Boolean, ByVal KazeiShiireKingaku6C As Decimal, ByVal KazeiShiireKingaku6CKbn As Boolean, ByVal KazeiShiireShotokuName As String, ByVal KazeiShiireKingaku7 As Decimal, ByVal KazeiShiireKingaku8 As Decimal, ByVal KazeiShiireKingaku9 As Decimal, ByVal KazeiShiireKingaku9B As Decimal, ByVal KazeiShiireKingaku9C As Decimal, ByVal KazeiShiireKingaku10 As Decimal, ByVal KazeiShiireKingaku11 As Decimal, ByVal KazeiShiireKingaku12 As Decimal, ByVal KazeiShiireKingaku12B As Decimal, ByVal KazeiShiireKingaku12C As Decimal, ByVal KazeiShiireKingaku13 As Decimal, ByVal KazeiShiireKingaku13B As Decimal, ByVal KazeiShiireKingaku13C As Decimal, ByVal KazeiShiireKaribarai14 As Decimal, ByVal KazeiShiireZeikomi14 As Decimal, ByVal KazeiShiireKingaku14 As Decimal, ByVal KazeiShiireKaribarai15 As Decimal, ByVal KazeiShiireZeikomi15 As Decimal, ByVal KazeiShiireKingaku15 As Decimal, ByVal KazeiShiireKingaku16 As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As T_Shz8perKazeiShiireRow
            Dim rowT_Shz8perKazeiShiireRow As T_Shz8perKazeiShiireRow = CType(Me.NewRow,T_Shz8perKazeiShiireRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KazeiShiireZeiTekiyoKbn, KazeiShiireKingaku1, KazeiShiireKingaku1Kbn, KazeiShiireKingaku2, KazeiShiireKingaku2Kbn, KazeiShiireKingaku3, KazeiShiireKingaku3B, KazeiShiireKingaku3BKbn, KazeiShiireKingaku3C, KazeiShiireKingaku3CKbn, KazeiShiireKingaku4, KazeiShiireKingaku4Kbn, KazeiShiireKingaku5, KazeiShiireKingaku5Kbn, KazeiShiireKingaku6, KazeiShiireKingaku6B, KazeiShiireKingaku6BKbn, KazeiShiireKingaku6C, KazeiShiireKingaku6CKbn, KazeiShiireShotokuName, KazeiShiireKingaku7, KazeiShiireKingaku8, KazeiShiireKingaku9, KazeiShiireKingaku9B, KazeiShiireKingaku9C, KazeiShiireKingaku10, KazeiShiireKingaku11, KazeiShiireKingaku12, KazeiShiireKingaku12B, KazeiShiireKingaku12C, KazeiShiireKingaku13, KazeiShiireKingaku13B, KazeiShiireKingaku13C, KazeiShiireKaribarai14, KazeiShiireZeikomi14, KazeiShiireKingaku14, KazeiShiireKaribarai15, KazeiShiireZeikomi15, KazeiShiireKingaku15, KazeiShiireKingaku16, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_Shz8perKazeiShiireRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_Shz8perKazeiShiireRow)
            Return rowT_Shz8perKazeiShiireRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_Shz8perKazeiShiireRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_Shz8perKazeiShiireRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz8perKazeiShiireDataTable = CType(MyBase.Clone,T_Shz8perKazeiShiireDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz8perKazeiShiireDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKazeiShiireZeiTekiyoKbn = MyBase.Columns("KazeiShiireZeiTekiyoKbn")
            Me.columnKazeiShiireKingaku1 = MyBase.Columns("KazeiShiireKingaku1")
            Me.columnKazeiShiireKingaku1Kbn = MyBase.Columns("KazeiShiireKingaku1Kbn")
            Me.columnKazeiShiireKingaku2 = MyBase.Columns("KazeiShiireKingaku2")
            Me.columnKazeiShiireKingaku2Kbn = MyBase.Columns("KazeiShiireKingaku2Kbn")
            Me.columnKazeiShiireKingaku3 = MyBase.Columns("KazeiShiireKingaku3")
            Me.columnKazeiShiireKingaku3B = MyBase.Columns("KazeiShiireKingaku3B")
            Me.columnKazeiShiireKingaku3BKbn = MyBase.Columns("KazeiShiireKingaku3BKbn")
            Me.columnKazeiShiireKingaku3C = MyBase.Columns("KazeiShiireKingaku3C")
            Me.columnKazeiShiireKingaku3CKbn = MyBase.Columns("KazeiShiireKingaku3CKbn")
            Me.columnKazeiShiireKingaku4 = MyBase.Columns("KazeiShiireKingaku4")
            Me.columnKazeiShiireKingaku4Kbn = MyBase.Columns("KazeiShiireKingaku4Kbn")
            Me.columnKazeiShiireKingaku5 = MyBase.Columns("KazeiShiireKingaku5")
            Me.columnKazeiShiireKingaku5Kbn = MyBase.Columns("KazeiShiireKingaku5Kbn")
            Me.columnKazeiShiireKingaku6 = MyBase.Columns("KazeiShiireKingaku6")
            Me.columnKazeiShiireKingaku6B = MyBase.Columns("KazeiShiireKingaku6B")
            Me.columnKazeiShiireKingaku6BKbn = MyBase.Columns("KazeiShiireKingaku6BKbn")
            Me.columnKazeiShiireKingaku6C = MyBase.Columns("KazeiShiireKingaku6C")
            Me.columnKazeiShiireKingaku6CKbn = MyBase.Columns("KazeiShiireKingaku6CKbn")
            Me.columnKazeiShiireShotokuName = MyBase.Columns("KazeiShiireShotokuName")
            Me.columnKazeiShiireKingaku7 = MyBase.Columns("KazeiShiireKingaku7")
            Me.columnKazeiShiireKingaku8 = MyBase.Columns("KazeiShiireKingaku8")
            Me.columnKazeiShiireKingaku9 = MyBase.Columns("KazeiShiireKingaku9")
            Me.columnKazeiShiireKingaku9B = MyBase.Columns("KazeiShiireKingaku9B")
            Me.columnKazeiShiireKingaku9C = MyBase.Columns("KazeiShiireKingaku9C")
            Me.columnKazeiShiireKingaku10 = MyBase.Columns("KazeiShiireKingaku10")
            Me.columnKazeiShiireKingaku11 = MyBase.Columns("KazeiShiireKingaku11")
            Me.columnKazeiShiireKingaku12 = MyBase.Columns("KazeiShiireKingaku12")
            Me.columnKazeiShiireKingaku12B = MyBase.Columns("KazeiShiireKingaku12B")
            Me.columnKazeiShiireKingaku12C = MyBase.Columns("KazeiShiireKingaku12C")
            Me.columnKazeiShiireKingaku13 = MyBase.Columns("KazeiShiireKingaku13")
            Me.columnKazeiShiireKingaku13B = MyBase.Columns("KazeiShiireKingaku13B")
            Me.columnKazeiShiireKingaku13C = MyBase.Columns("KazeiShiireKingaku13C")
            Me.columnKazeiShiireKaribarai14 = MyBase.Columns("KazeiShiireKaribarai14")
            Me.columnKazeiShiireZeikomi14 = MyBase.Columns("KazeiShiireZeikomi14")
            Me.columnKazeiShiireKingaku14 = MyBase.Columns("KazeiShiireKingaku14")
            Me.columnKazeiShiireKaribarai15 = MyBase.Columns("KazeiShiireKaribarai15")
            Me.columnKazeiShiireZeikomi15 = MyBase.Columns("KazeiShiireZeikomi15")
            Me.columnKazeiShiireKingaku15 = MyBase.Columns("KazeiShiireKingaku15")
            Me.columnKazeiShiireKingaku16 = MyBase.Columns("KazeiShiireKingaku16")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKazeiShiireZeiTekiyoKbn = New Global.System.Data.DataColumn("KazeiShiireZeiTekiyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireZeiTekiyoKbn)
            Me.columnKazeiShiireKingaku1 = New Global.System.Data.DataColumn("KazeiShiireKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku1)
            Me.columnKazeiShiireKingaku1Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku1Kbn)
            Me.columnKazeiShiireKingaku2 = New Global.System.Data.DataColumn("KazeiShiireKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku2)
            Me.columnKazeiShiireKingaku2Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku2Kbn)
            Me.columnKazeiShiireKingaku3 = New Global.System.Data.DataColumn("KazeiShiireKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku3)
            Me.columnKazeiShiireKingaku3B = New Global.System.Data.DataColumn("KazeiShiireKingaku3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku3B)
            Me.columnKazeiShiireKingaku3BKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku3BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku3BKbn)
            Me.columnKazeiShiireKingaku3C = New Global.System.Data.DataColumn("KazeiShiireKingaku3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku3C)
            Me.columnKazeiShiireKingaku3CKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku3CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku3CKbn)
            Me.columnKazeiShiireKingaku4 = New Global.System.Data.DataColumn("KazeiShiireKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku4)
            Me.columnKazeiShiireKingaku4Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku4Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku4Kbn)
            Me.columnKazeiShiireKingaku5 = New Global.System.Data.DataColumn("KazeiShiireKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku5)
            Me.columnKazeiShiireKingaku5Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku5Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku5Kbn)
            Me.columnKazeiShiireKingaku6 = New Global.System.Data.DataColumn("KazeiShiireKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku6)
            Me.columnKazeiShiireKingaku6B = New Global.System.Data.DataColumn("KazeiShiireKingaku6B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku6B)
            Me.columnKazeiShiireKingaku6BKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku6BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku6BKbn)
            Me.columnKazeiShiireKingaku6C = New Global.System.Data.DataColumn("KazeiShiireKingaku6C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku6C)
            Me.columnKazeiShiireKingaku6CKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku6CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku6CKbn)
            Me.columnKazeiShiireShotokuName = New Global.System.Data.DataColumn("KazeiShiireShotokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireShotokuName)
            Me.columnKazeiShiireKingaku7 = New Global.System.Data.DataColumn("KazeiShiireKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku7)
            Me.columnKazeiShiireKingaku8 = New Global.System.Data.DataColumn("KazeiShiireKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku8)
            Me.columnKazeiShiireKingaku9 = New Global.System.Data.DataColumn("KazeiShiireKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku9)
            Me.columnKazeiShiireKingaku9B = New Global.System.Data.DataColumn("KazeiShiireKingaku9B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku9B)
            Me.columnKazeiShiireKingaku9C = New Global.System.Data.DataColumn("KazeiShiireKingaku9C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku9C)
            Me.columnKazeiShiireKingaku10 = New Global.System.Data.DataColumn("KazeiShiireKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku10)
            Me.columnKazeiShiireKingaku11 = New Global.System.Data.DataColumn("KazeiShiireKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku11)
            Me.columnKazeiShiireKingaku12 = New Global.System.Data.DataColumn("KazeiShiireKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku12)
            Me.columnKazeiShiireKingaku12B = New Global.System.Data.DataColumn("KazeiShiireKingaku12B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku12B)
            Me.columnKazeiShiireKingaku12C = New Global.System.Data.DataColumn("KazeiShiireKingaku12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku12C)
            Me.columnKazeiShiireKingaku13 = New Global.System.Data.DataColumn("KazeiShiireKingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku13)
            Me.columnKazeiShiireKingaku13B = New Global.System.Data.DataColumn("KazeiShiireKingaku13B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku13B)
            Me.columnKazeiShiireKingaku13C = New Global.System.Data.DataColumn("KazeiShiireKingaku13C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku13C)
            Me.columnKazeiShiireKaribarai14 = New Global.System.Data.DataColumn("KazeiShiireKaribarai14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKaribarai14)
            Me.columnKazeiShiireZeikomi14 = New Global.System.Data.DataColumn("KazeiShiireZeikomi14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireZeikomi14)
            Me.columnKazeiShiireKingaku14 = New Global.System.Data.DataColumn("KazeiShiireKingaku14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku14)
            Me.columnKazeiShiireKaribarai15 = New Global.System.Data.DataColumn("KazeiShiireKaribarai15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKaribarai15)
            Me.columnKazeiShiireZeikomi15 = New Global.System.Data.DataColumn("KazeiShiireZeikomi15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireZeikomi15)
            Me.columnKazeiShiireKingaku15 = New Global.System.Data.DataColumn("KazeiShiireKingaku15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku15)
            Me.columnKazeiShiireKingaku16 = New Global.System.Data.DataColumn("KazeiShiireKingaku16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku16)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnJimushoID.MaxLength = 10
            Me.columnNaibuID.AllowDBNull = false
            Me.columnKazeiShiireZeiTekiyoKbn.MaxLength = 1
            Me.columnKazeiShiireShotokuName.MaxLength = 10
            Me.CaseSensitive = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_Shz8perKazeiShiireRow() As T_Shz8perKazeiShiireRow
            Return CType(Me.NewRow,T_Shz8perKazeiShiireRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz8perKazeiShiireRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz8perKazeiShiireRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Shz8perKazeiShiireRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Shz8perKazeiShiireRowChanged(Me, New T_Shz8perKazeiShiireRowChangeEvent(CType(e.Row,T_Shz8perKazeiShiireRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Shz8perKazeiShiireRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Shz8perKazeiShiireRowChanging(Me, New T_Shz8perKazeiShiireRowChangeEvent(CType(e.Row,T_Shz8perKazeiShiireRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Shz8perKazeiShiireRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Shz8perKazeiShiireRowDeleted(Me, New T_Shz8perKazeiShiireRowChangeEvent(CType(e.Row,T_Shz8perKazeiShiireRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz8perKazeiShiireRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz8perKazeiShiireRowDeleting(Me, New T_Shz8perKazeiShiireRowChangeEvent(CType(e.Row,T_Shz8perKazeiShiireRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Shz8perKazeiShiireRow(ByVal row As T_Shz8perKazeiShiireRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Shz8perKazeiShiireData = New Shz8perKazeiShiireData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "T_Shz8perKazeiShiireDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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

                            Do While ((s1.Position <> s1.Length)  _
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
    Public Class T_Shz8perKazeiShiireRow
        Inherits Global.System.Data.DataRow

        Private tableT_Shz8perKazeiShiire As T_Shz8perKazeiShiireDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz8perKazeiShiire = CType(Me.Table,T_Shz8perKazeiShiireDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perKazeiShiire.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_Shz8perKazeiShiire.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireZeiTekiyoKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeiTekiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeiTekiyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireZeiTekiyoKbn() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeiTekiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireZeiTekiyoKbn' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeiTekiyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku1Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku1() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku1' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku1Kbn() As Boolean
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku1Kbn' の値は DBNull です"& _
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku2() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku2' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku2Kbn() As Boolean
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku2Kbn' の値は DBNull です"& _
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku3() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku3' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3B() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3BColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku3B() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku3B' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku3BKbn() As Boolean
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku3BKbn' の値は DBNull です"& _
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3BKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3C() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3CColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku3C() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku3C' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku3CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku3CKbn() As Boolean
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku3CKbn' の値は DBNull です"& _
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3CKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku4() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku4() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku4' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku4Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku4Kbn() As Boolean
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku4Kbn' の値は DBNull です"& _
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku5() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku5() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku5' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku5Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku5Kbn() As Boolean
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku5Kbn' の値は DBNull です"& _
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku6() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku6() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku6' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku6B() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6BColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku6B() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku6B' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku6BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku6BKbn() As Boolean
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku6BKbn' の値は DBNull です"& _
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6BKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku6C() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6CColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku6C() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku6C' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku6CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku6CKbn() As Boolean
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku6CKbn' の値は DBNull です"& _
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6CKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireShotokuName() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireShotokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireShotokuNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireShotokuName() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireShotokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireShotokuName' の値は DBNull です"& _
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireShotokuNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku7() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku7() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku7' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku7Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku8() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku8() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku8' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku8Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku9() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku9() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku9' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku9B() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9BColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku9B() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku9B' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku9C() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9CColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku9C() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku9C' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku10() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku10Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku10() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku10' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku10Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku11() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku11Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku11() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku11' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku11Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku12() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku12() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku12' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku12B() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12BColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku12B() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku12B' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku12C() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12CColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku12C() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku12C' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku13() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku13() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku13' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku13B() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13BColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku13B() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku13B' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku13C() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13CColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku13C() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku13C' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKaribarai14() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKaribarai14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKaribarai14Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKaribarai14() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKaribarai14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKaribarai14' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKaribarai14Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireZeikomi14() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeikomi14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeikomi14Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireZeikomi14() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeikomi14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireZeikomi14' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeikomi14Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku14() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku14Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku14() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku14' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku14Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKaribarai15() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKaribarai15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKaribarai15Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKaribarai15() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKaribarai15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKaribarai15' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKaribarai15Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireZeikomi15() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeikomi15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeikomi15Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireZeikomi15() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeikomi15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireZeikomi15' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeikomi15Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku15() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku15Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku15() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku15' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku15Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku16() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku16Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku16Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku16() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'KazeiShiireKingaku16' の値は DBNull です。"& _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku16Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableT_Shz8perKazeiShiire.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perKazeiShiire.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiShiire.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableT_Shz8perKazeiShiire.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiShiire' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiShiire.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireZeiTekiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeiTekiyoKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireZeiTekiyoKbnNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeiTekiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku1Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku1Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku1KbnNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku2Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku2Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku2KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku2KbnNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku3Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku3BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3BColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku3BNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku3BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3BKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku3BKbnNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku3CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3CColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku3CNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku3CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3CKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku3CKbnNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku3CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku4Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku4Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku4KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku4KbnNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku5Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku5Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku5KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku5KbnNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku6Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku6BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6BColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku6BNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku6BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6BKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku6BKbnNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku6CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6CColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku6CNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku6CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6CKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku6CKbnNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku6CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireShotokuNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireShotokuNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireShotokuNameNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireShotokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku7Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku7Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku7Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku8Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku8Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku8Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku9Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku9Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku9BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9BColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku9BNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku9CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9CColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku9CNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku9CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku10Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku10Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku11Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku11Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku12Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku12Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku12BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12BColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku12BNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku12CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12CColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku12CNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku12CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku13Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku13BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13BColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku13BNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku13CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13CColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku13CNull()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku13CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKaribarai14Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKaribarai14Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKaribarai14Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKaribarai14Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireZeikomi14Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeikomi14Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireZeikomi14Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeikomi14Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku14Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku14Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku14Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku14Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKaribarai15Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKaribarai15Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKaribarai15Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKaribarai15Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireZeikomi15Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeikomi15Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireZeikomi15Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireZeikomi15Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku15Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku15Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku15Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku15Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku16Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku16Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShiireKingaku16Null()
            Me(Me.tableT_Shz8perKazeiShiire.KazeiShiireKingaku16Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.RowVersionColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableT_Shz8perKazeiShiire.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.LastUpdateUserIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_Shz8perKazeiShiire.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiShiire.LastUpdateTimeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_Shz8perKazeiShiire.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class T_Shz8perKazeiShiireRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As T_Shz8perKazeiShiireRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As T_Shz8perKazeiShiireRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As T_Shz8perKazeiShiireRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
