Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ShzVR060KazeiJigyoData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ShzVR060KazeiJigyoData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ShzVR060KazeiJigyoData"
    
    Private tableT_ShzVR060KazeiJigyo As T_ShzVR060KazeiJigyoDataTable
    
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
            If (Not (ds.Tables("T_ShzVR060KazeiJigyo")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzVR060KazeiJigyoDataTable(ds.Tables("T_ShzVR060KazeiJigyo")))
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
    Public ReadOnly Property T_ShzVR060KazeiJigyo() As T_ShzVR060KazeiJigyoDataTable
        Get
            Return Me.tableT_ShzVR060KazeiJigyo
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
        Dim cln As ShzVR060KazeiJigyoData = CType(MyBase.Clone,ShzVR060KazeiJigyoData)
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
            If (Not (ds.Tables("T_ShzVR060KazeiJigyo")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzVR060KazeiJigyoDataTable(ds.Tables("T_ShzVR060KazeiJigyo")))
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
        Me.tableT_ShzVR060KazeiJigyo = CType(MyBase.Tables("T_ShzVR060KazeiJigyo"),T_ShzVR060KazeiJigyoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ShzVR060KazeiJigyo) Is Nothing) Then
                Me.tableT_ShzVR060KazeiJigyo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ShzVR060KazeiJigyoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_ShzVR060KazeiJigyo = New T_ShzVR060KazeiJigyoDataTable()
        MyBase.Tables.Add(Me.tableT_ShzVR060KazeiJigyo)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ShzVR060KazeiJigyo() As Boolean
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
        Dim ds As ShzVR060KazeiJigyoData = New ShzVR060KazeiJigyoData()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T_ShzVR060KazeiJigyoDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR060KazeiJigyoRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnJigyoKazei1A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei1B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei1C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei1D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei1F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei2A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei3A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei3B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei3C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei3D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei3E As Global.System.Data.DataColumn
        
        Private columnJigyoKazei3F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei3G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei4A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei5A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei6A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei7A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei8A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei8B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei8C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei8F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei8G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei9A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei9B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei9C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei9F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei9G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei10A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei10C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei10F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei10G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei11A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei11B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei11C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei11F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei11G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei12A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei12B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei12C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei12D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei12E As Global.System.Data.DataColumn
        
        Private columnJigyoKazei12F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei12G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei13A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei13B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei13C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei13D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei13E As Global.System.Data.DataColumn
        
        Private columnJigyoKazei13F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei13G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei14A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei14B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei14C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei14D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei14E As Global.System.Data.DataColumn
        
        Private columnJigyoKazei14F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei14G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei15A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei15B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei16A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei16C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei16F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei16G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei17A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei17C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei17D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei17E As Global.System.Data.DataColumn
        
        Private columnJigyoKazei17F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei17G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei18A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei18B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei19A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei19B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei19C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei19D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei19E As Global.System.Data.DataColumn
        
        Private columnJigyoKazei19F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei19G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei20A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei20B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei20C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei20F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei20G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei21A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei21B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei21C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei21F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei21G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei22A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei22B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei23A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei23B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei23C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei23F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei23G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei24A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei24B As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName25 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei25A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei25B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei25C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei25D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei25E As Global.System.Data.DataColumn
        
        Private columnJigyoKazei25F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei25G As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName26 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei26A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei26B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei26C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei26D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei26E As Global.System.Data.DataColumn
        
        Private columnJigyoKazei26F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei26G As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName27 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei27A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei27B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei27C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei27D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei27E As Global.System.Data.DataColumn
        
        Private columnJigyoKazei27F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei27G As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName28 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei28A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei28B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei28C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei28D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei28E As Global.System.Data.DataColumn
        
        Private columnJigyoKazei28F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei28G As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName29 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei29A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei29B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei29C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei29D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei29E As Global.System.Data.DataColumn
        
        Private columnJigyoKazei29F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei29G As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName30 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei30A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei30B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei30C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei30D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei30E As Global.System.Data.DataColumn
        
        Private columnJigyoKazei30F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei30G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei31A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei31B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei31C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei31D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei31E As Global.System.Data.DataColumn
        
        Private columnJigyoKazei31F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei31G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei32A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei32B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei32C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei32D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei32E As Global.System.Data.DataColumn
        
        Private columnJigyoKazei32F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei32G As Global.System.Data.DataColumn
        
        Private columnJigyoKazei33A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei34A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei34C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei34D As Global.System.Data.DataColumn
        
        Private columnJigyoKazei34E As Global.System.Data.DataColumn
        
        Private columnJigyoKazei34F As Global.System.Data.DataColumn
        
        Private columnJigyoKazei34G As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzVR060KazeiJigyo"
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
        Public ReadOnly Property JigyoKazei1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei1C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei1D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei1F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei3A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei3B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei3C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei3D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei3EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei3E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei3FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei3F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei3GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei3G
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei4A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei5A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei6A
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR060KazeiJigyoRowChanging As T_ShzVR060KazeiJigyoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR060KazeiJigyoRowChanged As T_ShzVR060KazeiJigyoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR060KazeiJigyoRowDeleting As T_ShzVR060KazeiJigyoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR060KazeiJigyoRowDeleted As T_ShzVR060KazeiJigyoRowChangeEventHandler
        
    End Class
    
End Class
