Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ShzVR030Fhyo5_3KaniData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ShzVR030Fhyo5_3KaniData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ShzVR030Fhyo5_3KaniData"
    
    Private tableT_ShzVR030Fhyo5_3Kani As T_ShzVR030Fhyo5_3KaniDataTable
    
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
            If (Not (ds.Tables("T_ShzVR030Fhyo5_3Kani")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzVR030Fhyo5_3KaniDataTable(ds.Tables("T_ShzVR030Fhyo5_3Kani")))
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
    Public ReadOnly Property T_ShzVR030Fhyo5_3Kani() As T_ShzVR030Fhyo5_3KaniDataTable
        Get
            Return Me.tableT_ShzVR030Fhyo5_3Kani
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
        Dim cln As ShzVR030Fhyo5_3KaniData = CType(MyBase.Clone,ShzVR030Fhyo5_3KaniData)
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
            If (Not (ds.Tables("T_ShzVR030Fhyo5_3Kani")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzVR030Fhyo5_3KaniDataTable(ds.Tables("T_ShzVR030Fhyo5_3Kani")))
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
        Me.tableT_ShzVR030Fhyo5_3Kani = CType(MyBase.Tables("T_ShzVR030Fhyo5_3Kani"),T_ShzVR030Fhyo5_3KaniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ShzVR030Fhyo5_3Kani) Is Nothing) Then
                Me.tableT_ShzVR030Fhyo5_3Kani.InitVars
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
        Me.tableT_ShzVR030Fhyo5_3Kani = New T_ShzVR030Fhyo5_3KaniDataTable()
        MyBase.Tables.Add(Me.tableT_ShzVR030Fhyo5_3Kani)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ShzVR030Fhyo5_3Kani() As Boolean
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
        Dim ds As ShzVR030Fhyo5_3KaniData = New ShzVR030Fhyo5_3KaniData()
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
    Partial Public Class T_ShzVR030Fhyo5_3KaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR030Fhyo5_3KaniRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku1A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku1B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku1C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku2A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku2B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku2C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku3A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku3B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku3C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku4A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku4B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku4C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku5A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku5B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku5C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku6A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku6AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku6B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku6BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku6C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku7A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku7B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku7C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku7CWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku7CWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku8A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku8B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku8C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku8CWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku8CWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku9A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku9B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku9C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku9CWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku9CWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku10A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku10B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku10C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku10CWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku10CWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku11A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku11B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku11C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku11CWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku11CWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku12A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku12B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku12C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku12CWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku12CWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku13A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku13B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku13C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku14A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku14AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku14B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku14BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku14C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku15A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku15AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku15B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku15BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku15C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku16A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku16AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku16B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku16BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku16C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku17A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku17AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku17B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku17BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku17C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku18A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku18AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku18B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku18BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku18C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku19A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku19AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku19B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku19BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku19C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku20A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku20AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku20B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku20BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku20C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku21A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku21AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku21B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku21BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku21CMinashi As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku21C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku22A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku22AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku22B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku22BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku22C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku23A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku23AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku23B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku23BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku23C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku24A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku24AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku24B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku24BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku24C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku25A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku25AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku25B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku25BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku25C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku26A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku26AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku26B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku26BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku26C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku27A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku27AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku27B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku27BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku27C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku28A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku28AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku28B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku28BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku28C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku29A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku29AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku29B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku29BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku29C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku30A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku30AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku30B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku30BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku30C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku31A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku31AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku31B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku31BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku31C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku32A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku32AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku32B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku32BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku32C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku33A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku33AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku33B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku33BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku33C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku34A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku34AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku34B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku34BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku34C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku35A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku35AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku35B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku35BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku35C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku36A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku36AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku36B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku36BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku36C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku37A As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku37AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku37B As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku37BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Keisanshiki37C As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Keisanshiki37CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_3Kingaku37C As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzVR030Fhyo5_3Kani"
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
        Public ReadOnly Property Fhyo5_3Kingaku1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_3Kingaku1AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku1AKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_3Kingaku1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo5_3Kingaku1BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku1BKbn
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR030Fhyo5_3KaniRowChanging As T_ShzVR030Fhyo5_3KaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR030Fhyo5_3KaniRowChanged As T_ShzVR030Fhyo5_3KaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR030Fhyo5_3KaniRowDeleting As T_ShzVR030Fhyo5_3KaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR030Fhyo5_3KaniRowDeleted As T_ShzVR030Fhyo5_3KaniRowChangeEventHandler
        
    End Class
    
End Class
