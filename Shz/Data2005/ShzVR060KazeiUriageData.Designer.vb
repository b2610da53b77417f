'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ShzVR060KazeiUriageData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ShzVR060KazeiUriageData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ShzVR060KazeiUriageData"
    
    Private tableT_ShzVR060KazeiUriage As T_ShzVR060KazeiUriageDataTable
    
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
            If (Not (ds.Tables("T_ShzVR060KazeiUriage")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzVR060KazeiUriageDataTable(ds.Tables("T_ShzVR060KazeiUriage")))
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
    Public ReadOnly Property T_ShzVR060KazeiUriage() As T_ShzVR060KazeiUriageDataTable
        Get
            Return Me.tableT_ShzVR060KazeiUriage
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
        Dim cln As ShzVR060KazeiUriageData = CType(MyBase.Clone,ShzVR060KazeiUriageData)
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
            If (Not (ds.Tables("T_ShzVR060KazeiUriage")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzVR060KazeiUriageDataTable(ds.Tables("T_ShzVR060KazeiUriage")))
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
        Me.tableT_ShzVR060KazeiUriage = CType(MyBase.Tables("T_ShzVR060KazeiUriage"),T_ShzVR060KazeiUriageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ShzVR060KazeiUriage) Is Nothing) Then
                Me.tableT_ShzVR060KazeiUriage.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_ShzVR060KazeiUriage = New T_ShzVR060KazeiUriageDataTable()
        MyBase.Tables.Add(Me.tableT_ShzVR060KazeiUriage)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ShzVR060KazeiUriage() As Boolean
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
        Dim ds As ShzVR060KazeiUriageData = New ShzVR060KazeiUriageData()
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
    Public Delegate Sub T_ShzVR060KazeiUriageRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzVR060KazeiUriageRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class T_ShzVR060KazeiUriageDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR060KazeiUriageRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1DKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2DKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3DKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageShotokuName As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku4 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku4D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku4F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku4FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku5 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku5D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku5F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku5FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku6 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku6D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku6F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku7 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku7D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku7F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku7FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku8 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku8D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku8F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku8FKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku9 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku9D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku9F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku10 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku10D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku10F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKariuke11 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageZeikomi11 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku11 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKariuke12 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageZeikomi12 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku12 As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzVR060KazeiUriage"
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
        Public ReadOnly Property KazeiUriageKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku1D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku1DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku1DKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku1F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku1FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku1FKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku2D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku2DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku2DKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku2FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku2F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku2FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku2FKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku3DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3DKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku3FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku3FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3FKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageShotokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageShotokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku4D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku4FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku4F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku4FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku4FKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku5DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku5D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku5FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku5F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku5FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku5FKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku6DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku6D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku6FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku6F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku7DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku7D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku7FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku7F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku7FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku7FKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku8D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku8FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku8F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku8FKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku8FKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku9D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku9FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku9F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku10D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku10FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku10F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKariuke11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKariuke11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageZeikomi11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageZeikomi11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKariuke12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKariuke12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageZeikomi12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageZeikomi12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku12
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzVR060KazeiUriageRow
            Get
                Return CType(Me.Rows(index),T_ShzVR060KazeiUriageRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR060KazeiUriageRowChanging As T_ShzVR060KazeiUriageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR060KazeiUriageRowChanged As T_ShzVR060KazeiUriageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR060KazeiUriageRowDeleting As T_ShzVR060KazeiUriageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR060KazeiUriageRowDeleted As T_ShzVR060KazeiUriageRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_ShzVR060KazeiUriageRow(ByVal row As T_ShzVR060KazeiUriageRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ShzVR060KazeiUriageRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KazeiUriageKingaku1 As Decimal,  _
                    ByVal KazeiUriageKingaku1D As Decimal,  _
                    ByVal KazeiUriageKingaku1DKbn As Boolean,  _
                    ByVal KazeiUriageKingaku1F As Decimal,  _
                    ByVal KazeiUriageKingaku1FKbn As Boolean,  _
                    ByVal KazeiUriageKingaku2 As Decimal,  _
                    ByVal KazeiUriageKingaku2D As Decimal,  _
                    ByVal KazeiUriageKingaku2DKbn As Boolean,  _
                    ByVal KazeiUriageKingaku2F As Decimal,  _
                    ByVal KazeiUriageKingaku2FKbn As Boolean,  _
                    ByVal KazeiUriageKingaku3 As Decimal,  _
                    ByVal KazeiUriageKingaku3D As Decimal,  _
                    ByVal KazeiUriageKingaku3DKbn As Boolean,  _
                    ByVal KazeiUriageKingaku3F As Decimal,  _
                    ByVal KazeiUriageKingaku3FKbn As Boolean,  _
                    ByVal KazeiUriageShotokuName As String,  _
                    ByVal KazeiUriageKingaku4 As Decimal,  _
                    ByVal KazeiUriageKingaku4D As Decimal,  _
                    ByVal KazeiUriageKingaku4F As Decimal,  _
                    ByVal KazeiUriageKingaku4FKbn As Boolean,  _
                    ByVal KazeiUriageKingaku5 As Decimal,  _
                    ByVal KazeiUriageKingaku5D As Decimal,  _
                    ByVal KazeiUriageKingaku5F As Decimal,  _
                    ByVal KazeiUriageKingaku5FKbn As Boolean,  _
                    ByVal KazeiUriageKingaku6 As Decimal,  _
                    ByVal KazeiUriageKingaku6D As Decimal,  _
                    ByVal KazeiUriageKingaku6F As Decimal,  _
                    ByVal KazeiUriageKingaku7 As Decimal,  _
                    ByVal KazeiUriageKingaku7D As Decimal,  _
                    ByVal KazeiUriageKingaku7F As Decimal,  _
                    ByVal KazeiUriageKingaku7FKbn As Boolean,  _
                    ByVal KazeiUriageKingaku8 As Decimal,  _
                    ByVal KazeiUriageKingaku8D As Decimal,  _
                    ByVal KazeiUriageKingaku8F As Decimal,  _
                    ByVal KazeiUriageKingaku8FKbn As Boolean,  _
                    ByVal KazeiUriageKingaku9 As Decimal,  _
                    ByVal KazeiUriageKingaku9D As Decimal,  _
                    ByVal KazeiUriageKingaku9F As Decimal,  _
                    ByVal KazeiUriageKingaku10 As Decimal,  _
                    ByVal KazeiUriageKingaku10D As Decimal,  _
                    ByVal KazeiUriageKingaku10F As Decimal,  _
                    ByVal KazeiUriageKariuke11 As Decimal,  _
                    ByVal KazeiUriageZeikomi11 As Decimal,  _
                    ByVal KazeiUriageKingaku11 As Decimal,  _
                    ByVal KazeiUriageKariuke12 As Decimal,  _
                    ByVal KazeiUriageZeikomi12 As Decimal,  _
                    ByVal KazeiUriageKingaku12 As Decimal,  _
                    ByVal RowVersion As Byte(),  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzVR060KazeiUriageRow
            Dim rowT_ShzVR060KazeiUriageRow As T_ShzVR060KazeiUriageRow = CType(Me.NewRow,T_ShzVR060KazeiUriageRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KazeiUriageKingaku1, KazeiUriageKingaku1D, KazeiUriageKingaku1DKbn, KazeiUriageKingaku1F, KazeiUriageKingaku1FKbn, KazeiUriageKingaku2, KazeiUriageKingaku2D, KazeiUriageKingaku2DKbn, KazeiUriageKingaku2F, KazeiUriageKingaku2FKbn, KazeiUriageKingaku3, KazeiUriageKingaku3D, KazeiUriageKingaku3DKbn, KazeiUriageKingaku3F, KazeiUriageKingaku3FKbn, KazeiUriageShotokuName, KazeiUriageKingaku4, KazeiUriageKingaku4D, KazeiUriageKingaku4F, KazeiUriageKingaku4FKbn, KazeiUriageKingaku5, KazeiUriageKingaku5D, KazeiUriageKingaku5F, KazeiUriageKingaku5FKbn, KazeiUriageKingaku6, KazeiUriageKingaku6D, KazeiUriageKingaku6F, KazeiUriageKingaku7, KazeiUriageKingaku7D, KazeiUriageKingaku7F, KazeiUriageKingaku7FKbn, KazeiUriageKingaku8, KazeiUriageKingaku8D, KazeiUriageKingaku8F, KazeiUriageKingaku8FKbn, KazeiUriageKingaku9, KazeiUriageKingaku9D, KazeiUriageKingaku9F, KazeiUriageKingaku10, KazeiUriageKingaku10D, KazeiUriageKingaku10F, KazeiUriageKariuke11, KazeiUriageZeikomi11, KazeiUriageKingaku11, KazeiUriageKariuke12, KazeiUriageZeikomi12, KazeiUriageKingaku12, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzVR060KazeiUriageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzVR060KazeiUriageRow)
            Return rowT_ShzVR060KazeiUriageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzVR060KazeiUriageRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzVR060KazeiUriageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzVR060KazeiUriageDataTable = CType(MyBase.Clone,T_ShzVR060KazeiUriageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzVR060KazeiUriageDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKazeiUriageKingaku1 = MyBase.Columns("KazeiUriageKingaku1")
            Me.columnKazeiUriageKingaku1D = MyBase.Columns("KazeiUriageKingaku1D")
            Me.columnKazeiUriageKingaku1DKbn = MyBase.Columns("KazeiUriageKingaku1DKbn")
            Me.columnKazeiUriageKingaku1F = MyBase.Columns("KazeiUriageKingaku1F")
            Me.columnKazeiUriageKingaku1FKbn = MyBase.Columns("KazeiUriageKingaku1FKbn")
            Me.columnKazeiUriageKingaku2 = MyBase.Columns("KazeiUriageKingaku2")
            Me.columnKazeiUriageKingaku2D = MyBase.Columns("KazeiUriageKingaku2D")
            Me.columnKazeiUriageKingaku2DKbn = MyBase.Columns("KazeiUriageKingaku2DKbn")
            Me.columnKazeiUriageKingaku2F = MyBase.Columns("KazeiUriageKingaku2F")
            Me.columnKazeiUriageKingaku2FKbn = MyBase.Columns("KazeiUriageKingaku2FKbn")
            Me.columnKazeiUriageKingaku3 = MyBase.Columns("KazeiUriageKingaku3")
            Me.columnKazeiUriageKingaku3D = MyBase.Columns("KazeiUriageKingaku3D")
            Me.columnKazeiUriageKingaku3DKbn = MyBase.Columns("KazeiUriageKingaku3DKbn")
            Me.columnKazeiUriageKingaku3F = MyBase.Columns("KazeiUriageKingaku3F")
            Me.columnKazeiUriageKingaku3FKbn = MyBase.Columns("KazeiUriageKingaku3FKbn")
            Me.columnKazeiUriageShotokuName = MyBase.Columns("KazeiUriageShotokuName")
            Me.columnKazeiUriageKingaku4 = MyBase.Columns("KazeiUriageKingaku4")
            Me.columnKazeiUriageKingaku4D = MyBase.Columns("KazeiUriageKingaku4D")
            Me.columnKazeiUriageKingaku4F = MyBase.Columns("KazeiUriageKingaku4F")
            Me.columnKazeiUriageKingaku4FKbn = MyBase.Columns("KazeiUriageKingaku4FKbn")
            Me.columnKazeiUriageKingaku5 = MyBase.Columns("KazeiUriageKingaku5")
            Me.columnKazeiUriageKingaku5D = MyBase.Columns("KazeiUriageKingaku5D")
            Me.columnKazeiUriageKingaku5F = MyBase.Columns("KazeiUriageKingaku5F")
            Me.columnKazeiUriageKingaku5FKbn = MyBase.Columns("KazeiUriageKingaku5FKbn")
            Me.columnKazeiUriageKingaku6 = MyBase.Columns("KazeiUriageKingaku6")
            Me.columnKazeiUriageKingaku6D = MyBase.Columns("KazeiUriageKingaku6D")
            Me.columnKazeiUriageKingaku6F = MyBase.Columns("KazeiUriageKingaku6F")
            Me.columnKazeiUriageKingaku7 = MyBase.Columns("KazeiUriageKingaku7")
            Me.columnKazeiUriageKingaku7D = MyBase.Columns("KazeiUriageKingaku7D")
            Me.columnKazeiUriageKingaku7F = MyBase.Columns("KazeiUriageKingaku7F")
            Me.columnKazeiUriageKingaku7FKbn = MyBase.Columns("KazeiUriageKingaku7FKbn")
            Me.columnKazeiUriageKingaku8 = MyBase.Columns("KazeiUriageKingaku8")
            Me.columnKazeiUriageKingaku8D = MyBase.Columns("KazeiUriageKingaku8D")
            Me.columnKazeiUriageKingaku8F = MyBase.Columns("KazeiUriageKingaku8F")
            Me.columnKazeiUriageKingaku8FKbn = MyBase.Columns("KazeiUriageKingaku8FKbn")
            Me.columnKazeiUriageKingaku9 = MyBase.Columns("KazeiUriageKingaku9")
            Me.columnKazeiUriageKingaku9D = MyBase.Columns("KazeiUriageKingaku9D")
            Me.columnKazeiUriageKingaku9F = MyBase.Columns("KazeiUriageKingaku9F")
            Me.columnKazeiUriageKingaku10 = MyBase.Columns("KazeiUriageKingaku10")
            Me.columnKazeiUriageKingaku10D = MyBase.Columns("KazeiUriageKingaku10D")
            Me.columnKazeiUriageKingaku10F = MyBase.Columns("KazeiUriageKingaku10F")
            Me.columnKazeiUriageKariuke11 = MyBase.Columns("KazeiUriageKariuke11")
            Me.columnKazeiUriageZeikomi11 = MyBase.Columns("KazeiUriageZeikomi11")
            Me.columnKazeiUriageKingaku11 = MyBase.Columns("KazeiUriageKingaku11")
            Me.columnKazeiUriageKariuke12 = MyBase.Columns("KazeiUriageKariuke12")
            Me.columnKazeiUriageZeikomi12 = MyBase.Columns("KazeiUriageZeikomi12")
            Me.columnKazeiUriageKingaku12 = MyBase.Columns("KazeiUriageKingaku12")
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
            Me.columnKazeiUriageKingaku1 = New Global.System.Data.DataColumn("KazeiUriageKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1)
            Me.columnKazeiUriageKingaku1D = New Global.System.Data.DataColumn("KazeiUriageKingaku1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1D)
            Me.columnKazeiUriageKingaku1DKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku1DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1DKbn)
            Me.columnKazeiUriageKingaku1F = New Global.System.Data.DataColumn("KazeiUriageKingaku1F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1F)
            Me.columnKazeiUriageKingaku1FKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku1FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1FKbn)
            Me.columnKazeiUriageKingaku2 = New Global.System.Data.DataColumn("KazeiUriageKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2)
            Me.columnKazeiUriageKingaku2D = New Global.System.Data.DataColumn("KazeiUriageKingaku2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2D)
            Me.columnKazeiUriageKingaku2DKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku2DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2DKbn)
            Me.columnKazeiUriageKingaku2F = New Global.System.Data.DataColumn("KazeiUriageKingaku2F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2F)
            Me.columnKazeiUriageKingaku2FKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku2FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2FKbn)
            Me.columnKazeiUriageKingaku3 = New Global.System.Data.DataColumn("KazeiUriageKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3)
            Me.columnKazeiUriageKingaku3D = New Global.System.Data.DataColumn("KazeiUriageKingaku3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3D)
            Me.columnKazeiUriageKingaku3DKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku3DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3DKbn)
            Me.columnKazeiUriageKingaku3F = New Global.System.Data.DataColumn("KazeiUriageKingaku3F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3F)
            Me.columnKazeiUriageKingaku3FKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku3FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3FKbn)
            Me.columnKazeiUriageShotokuName = New Global.System.Data.DataColumn("KazeiUriageShotokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageShotokuName)
            Me.columnKazeiUriageKingaku4 = New Global.System.Data.DataColumn("KazeiUriageKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku4)
            Me.columnKazeiUriageKingaku4D = New Global.System.Data.DataColumn("KazeiUriageKingaku4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku4D)
            Me.columnKazeiUriageKingaku4F = New Global.System.Data.DataColumn("KazeiUriageKingaku4F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku4F)
            Me.columnKazeiUriageKingaku4FKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku4FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku4FKbn)
            Me.columnKazeiUriageKingaku5 = New Global.System.Data.DataColumn("KazeiUriageKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku5)
            Me.columnKazeiUriageKingaku5D = New Global.System.Data.DataColumn("KazeiUriageKingaku5D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku5D)
            Me.columnKazeiUriageKingaku5F = New Global.System.Data.DataColumn("KazeiUriageKingaku5F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku5F)
            Me.columnKazeiUriageKingaku5FKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku5FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku5FKbn)
            Me.columnKazeiUriageKingaku6 = New Global.System.Data.DataColumn("KazeiUriageKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku6)
            Me.columnKazeiUriageKingaku6D = New Global.System.Data.DataColumn("KazeiUriageKingaku6D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku6D)
            Me.columnKazeiUriageKingaku6F = New Global.System.Data.DataColumn("KazeiUriageKingaku6F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku6F)
            Me.columnKazeiUriageKingaku7 = New Global.System.Data.DataColumn("KazeiUriageKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku7)
            Me.columnKazeiUriageKingaku7D = New Global.System.Data.DataColumn("KazeiUriageKingaku7D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku7D)
            Me.columnKazeiUriageKingaku7F = New Global.System.Data.DataColumn("KazeiUriageKingaku7F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku7F)
            Me.columnKazeiUriageKingaku7FKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku7FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku7FKbn)
            Me.columnKazeiUriageKingaku8 = New Global.System.Data.DataColumn("KazeiUriageKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku8)
            Me.columnKazeiUriageKingaku8D = New Global.System.Data.DataColumn("KazeiUriageKingaku8D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku8D)
            Me.columnKazeiUriageKingaku8F = New Global.System.Data.DataColumn("KazeiUriageKingaku8F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku8F)
            Me.columnKazeiUriageKingaku8FKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku8FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku8FKbn)
            Me.columnKazeiUriageKingaku9 = New Global.System.Data.DataColumn("KazeiUriageKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku9)
            Me.columnKazeiUriageKingaku9D = New Global.System.Data.DataColumn("KazeiUriageKingaku9D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku9D)
            Me.columnKazeiUriageKingaku9F = New Global.System.Data.DataColumn("KazeiUriageKingaku9F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku9F)
            Me.columnKazeiUriageKingaku10 = New Global.System.Data.DataColumn("KazeiUriageKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku10)
            Me.columnKazeiUriageKingaku10D = New Global.System.Data.DataColumn("KazeiUriageKingaku10D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku10D)
            Me.columnKazeiUriageKingaku10F = New Global.System.Data.DataColumn("KazeiUriageKingaku10F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku10F)
            Me.columnKazeiUriageKariuke11 = New Global.System.Data.DataColumn("KazeiUriageKariuke11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKariuke11)
            Me.columnKazeiUriageZeikomi11 = New Global.System.Data.DataColumn("KazeiUriageZeikomi11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageZeikomi11)
            Me.columnKazeiUriageKingaku11 = New Global.System.Data.DataColumn("KazeiUriageKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku11)
            Me.columnKazeiUriageKariuke12 = New Global.System.Data.DataColumn("KazeiUriageKariuke12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKariuke12)
            Me.columnKazeiUriageZeikomi12 = New Global.System.Data.DataColumn("KazeiUriageZeikomi12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageZeikomi12)
            Me.columnKazeiUriageKingaku12 = New Global.System.Data.DataColumn("KazeiUriageKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku12)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_ShzVR060KazeiUriageRow() As T_ShzVR060KazeiUriageRow
            Return CType(Me.NewRow,T_ShzVR060KazeiUriageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzVR060KazeiUriageRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzVR060KazeiUriageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_ShzVR060KazeiUriageRowChanged(Me, New T_ShzVR060KazeiUriageRowChangeEvent(CType(e.Row,T_ShzVR060KazeiUriageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_ShzVR060KazeiUriageRowChanging(Me, New T_ShzVR060KazeiUriageRowChangeEvent(CType(e.Row,T_ShzVR060KazeiUriageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_ShzVR060KazeiUriageRowDeleted(Me, New T_ShzVR060KazeiUriageRowChangeEvent(CType(e.Row,T_ShzVR060KazeiUriageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_ShzVR060KazeiUriageRowDeleting(Me, New T_ShzVR060KazeiUriageRowChangeEvent(CType(e.Row,T_ShzVR060KazeiUriageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzVR060KazeiUriageRow(ByVal row As T_ShzVR060KazeiUriageRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzVR060KazeiUriageData = New ShzVR060KazeiUriageData()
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
            attribute2.FixedValue = "T_ShzVR060KazeiUriageDataTable"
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
    Public Class T_ShzVR060KazeiUriageRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzVR060KazeiUriage As T_ShzVR060KazeiUriageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzVR060KazeiUriage = CType(Me.Table,T_ShzVR060KazeiUriageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Ixvorio.Framework.Library.NullReplace.NStr(Me.NJimushoID)
            End Get
            Set
                Me.NJimushoID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Ixvorio.Framework.Library.NullReplace.NInt(Me.NNaibuID)
            End Get
            Set
                Me.NNaibuID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku1() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku1)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku1D() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku1D)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku1D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku1D = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1DKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku1DKbn() As Boolean
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NBool(Me.NKazeiUriageKingaku1DKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku1DKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku1DKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku1F() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku1F)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku1F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku1F = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1FKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku1FKbn() As Boolean
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NBool(Me.NKazeiUriageKingaku1FKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku1FKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku1FKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku2() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku2)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku2 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku2D() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku2D)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku2D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku2D = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2DKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku2DKbn() As Boolean
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NBool(Me.NKazeiUriageKingaku2DKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku2DKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku2DKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku2F() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku2F)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku2F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku2F = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2FKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku2FKbn() As Boolean
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NBool(Me.NKazeiUriageKingaku2FKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku2FKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku2FKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku3)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku3 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3D() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku3D)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku3D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku3D = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3DKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3DKbn() As Boolean
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NBool(Me.NKazeiUriageKingaku3DKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku3DKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku3DKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3F() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku3F)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku3F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku3F = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3FKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3FKbn() As Boolean
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NBool(Me.NKazeiUriageKingaku3FKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku3FKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku3FKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageShotokuName() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageShotokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageShotokuName() As String
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NStr(Me.NKazeiUriageShotokuName)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageShotokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageShotokuName = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku4() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku4() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku4)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku4 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku4D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku4D() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku4D)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku4D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku4D = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku4F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku4F() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku4F)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku4F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku4F = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku4FKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku4FKbn() As Boolean
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NBool(Me.NKazeiUriageKingaku4FKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku4FKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku4FKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku5() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku5() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku5)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku5 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku5D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku5D() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku5D)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku5D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku5D = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku5F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku5F() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku5F)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku5F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku5F = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku5FKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku5FKbn() As Boolean
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NBool(Me.NKazeiUriageKingaku5FKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku5FKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku5FKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku6() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku6() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku6)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku6 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku6D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku6DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku6D() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku6D)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku6D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku6D = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku6F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku6FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku6FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku6F() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku6F)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku6F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku6F = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku7() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku7() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku7)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku7 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku7D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku7D() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku7D)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku7D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku7D = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku7F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku7F() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku7F)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku7F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku7F = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku7FKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku7FKbn() As Boolean
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NBool(Me.NKazeiUriageKingaku7FKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku7FKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku7FKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku8() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku8() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku8)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku8 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku8D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku8D() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku8D)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku8D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku8D = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku8F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku8F() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku8F)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku8F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku8F = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku8FKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku8FKbn() As Boolean
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NBool(Me.NKazeiUriageKingaku8FKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku8FKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku8FKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku9() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku9() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku9)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku9 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku9D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku9D() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku9D)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku9D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku9D = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku9F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku9FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku9FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku9F() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku9F)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku9F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku9F = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku10() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku10() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku10)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku10 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku10D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku10DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku10D() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku10D)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku10D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku10D = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku10F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku10FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku10FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku10F() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku10F)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku10F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku10F = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKariuke11() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKariuke11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKariuke11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKariuke11() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKariuke11)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKariuke11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKariuke11 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageZeikomi11() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageZeikomi11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageZeikomi11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageZeikomi11() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageZeikomi11)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageZeikomi11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageZeikomi11 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku11() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku11() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku11)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku11 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKariuke12() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKariuke12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKariuke12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKariuke12() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKariuke12)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKariuke12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKariuke12 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageZeikomi12() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageZeikomi12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageZeikomi12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageZeikomi12() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageZeikomi12)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageZeikomi12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageZeikomi12 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku12() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku12() As Decimal
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKazeiUriageKingaku12)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'KazeiUriageKingaku12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKazeiUriageKingaku12 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR060KazeiUriage.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Ixvorio.Framework.Library.NullReplace.NStr(Me.NLastUpdateUserID)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NLastUpdateUserID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiUriage.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR060KazeiUriage.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiUriage' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiUriage.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku1Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku1DNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku1DNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku1DKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1DKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku1DKbnNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1DKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku1FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku1FNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku1FKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1FKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku1FKbnNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku1FKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku2Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku2DNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku2DNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku2DKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2DKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku2DKbnNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2DKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku2FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku2FNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku2FKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2FKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku2FKbnNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku2FKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku3Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku3DNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku3DNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku3DKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3DKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku3DKbnNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3DKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku3FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku3FNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku3FKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3FKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku3FKbnNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku3FKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageShotokuNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageShotokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageShotokuNameNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageShotokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku4Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku4DNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku4DNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku4FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku4FNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku4FKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4FKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku4FKbnNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku4FKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku5Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku5DNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku5DNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku5FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku5FNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku5FKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5FKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku5FKbnNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku5FKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku6Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku6DNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku6DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku6DNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku6DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku6FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku6FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku6FNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku6FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku7Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku7Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku7DNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku7DNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku7FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku7FNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku7FKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7FKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku7FKbnNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku7FKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku8Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku8Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku8DNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku8DNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku8FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku8FNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku8FKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8FKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku8FKbnNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku8FKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku9Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku9Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku9DNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku9DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku9DNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku9DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku9FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku9FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku9FNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku9FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku10Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku10DNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku10DColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku10DNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku10DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku10FNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku10FColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku10FNull()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku10FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKariuke11Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKariuke11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKariuke11Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKariuke11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageZeikomi11Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageZeikomi11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageZeikomi11Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageZeikomi11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku11Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKariuke12Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKariuke12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKariuke12Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKariuke12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageZeikomi12Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageZeikomi12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageZeikomi12Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageZeikomi12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku12Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku12Null()
            Me(Me.tableT_ShzVR060KazeiUriage.KazeiUriageKingaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableT_ShzVR060KazeiUriage.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzVR060KazeiUriage.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiUriage.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ShzVR060KazeiUriage.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class T_ShzVR060KazeiUriageRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzVR060KazeiUriageRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As T_ShzVR060KazeiUriageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As T_ShzVR060KazeiUriageRow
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
