Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Shz10PerFhyo5_1KaniData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Shz10PerFhyo5_1KaniData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As Global.System.String = "Shz10PerFhyo5_1KaniData"
    
    Private tableT_Shz10PerFhyo5_1Kani As T_Shz10PerFhyo5_1KaniDataTable
    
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
            If (Not (ds.Tables("T_Shz10PerFhyo5_1Kani")) Is Nothing) Then
                MyBase.Tables.Add(New T_Shz10PerFhyo5_1KaniDataTable(ds.Tables("T_Shz10PerFhyo5_1Kani")))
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
    Public ReadOnly Property T_Shz10PerFhyo5_1Kani() As T_Shz10PerFhyo5_1KaniDataTable
        Get
            Return Me.tableT_Shz10PerFhyo5_1Kani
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
        Dim cln As Shz10PerFhyo5_1KaniData = CType(MyBase.Clone,Shz10PerFhyo5_1KaniData)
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
            If (Not (ds.Tables("T_Shz10PerFhyo5_1Kani")) Is Nothing) Then
                MyBase.Tables.Add(New T_Shz10PerFhyo5_1KaniDataTable(ds.Tables("T_Shz10PerFhyo5_1Kani")))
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
        Me.tableT_Shz10PerFhyo5_1Kani = CType(MyBase.Tables("T_Shz10PerFhyo5_1Kani"),T_Shz10PerFhyo5_1KaniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Shz10PerFhyo5_1Kani) Is Nothing) Then
                Me.tableT_Shz10PerFhyo5_1Kani.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Shz10PerFhyo5_1KaniData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_Shz10PerFhyo5_1Kani = New T_Shz10PerFhyo5_1KaniDataTable()
        MyBase.Tables.Add(Me.tableT_Shz10PerFhyo5_1Kani)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_Shz10PerFhyo5_1Kani() As Boolean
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
        Dim ds As Shz10PerFhyo5_1KaniData = New Shz10PerFhyo5_1KaniData()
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
    Partial Public Class T_Shz10PerFhyo5_1KaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerFhyo5_1KaniRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku1X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku1D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku1DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku1E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku1EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku1F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku2X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku2D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku2E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku2F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku3X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku3D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku3E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku3F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku4X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku4D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku4E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku4F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku5X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku5D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku5E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku5F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku6X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku6D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku6DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku6E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku6EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku6F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku7X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku7D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku7E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku7F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku7FWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku7FWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku8X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku8D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku8E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku8F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku8FWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku8FWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku9X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku9D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku9E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku9F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku9FWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku9FWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku10X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku10D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku10E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku10F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku10FWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku10FWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku11X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku11D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku11E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku11F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku11FWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku11FWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku12X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku12D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku12E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku12F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku12FWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku12FWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku13X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku13D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku13E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku13F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku14X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku14D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku14DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku14E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku14EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku14F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku15X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku15D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku15DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku15E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku15EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku15F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku16X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku16D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku16DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku16E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku16EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku16F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku17X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku17D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku17DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku17E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku17EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku17F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku18X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku18D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku18DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku18E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku18EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku18F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku19X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku19D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku19DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku19E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku19EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku19F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku20X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku20D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku20DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku20E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku20EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku20F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku21XMinashi As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku21X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku21DMinashi As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku21D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku21DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku21EMinashi As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku21E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku21EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku21FMinashi As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku21F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku22X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku22D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku22DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku22E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku22EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku22F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku23X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku23D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku23DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku23E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku23EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku23F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku24X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku24D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku24DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku24E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku24EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku24F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku25X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku25D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku25DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku25E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku25EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku25F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku26X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku26D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku26DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku26E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku26EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku26F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku27X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku27D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku27DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku27E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku27EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku27F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku28X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku28D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku28DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku28E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku28EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku28F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku29X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku29D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku29DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku29E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku29EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku29F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku30X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku30D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku30DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku30E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku30EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku30F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku31X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku31D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku31DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku31E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku31EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku31F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku32X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku32D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku32DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku32E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku32EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku32F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku33X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku33D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku33DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku33E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku33EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku33F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku34X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku34D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku34DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku34E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku34EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku34F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku35X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku35D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku35DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku35E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku35EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku35F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku36X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku36D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku36DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku36E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku36EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku36F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Keisanshiki37X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Keisanshiki37XKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku37X As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Keisanshiki37D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Keisanshiki37DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku37D As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku37DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Keisanshiki37E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Keisanshiki37EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku37E As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku37EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Keisanshiki37F As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Keisanshiki37FKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_1Kingaku37F As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz10PerFhyo5_1Kani"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz10PerFhyo5_1KaniRowChanging As T_Shz10PerFhyo5_1KaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz10PerFhyo5_1KaniRowChanged As T_Shz10PerFhyo5_1KaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz10PerFhyo5_1KaniRowDeleting As T_Shz10PerFhyo5_1KaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz10PerFhyo5_1KaniRowDeleted As T_Shz10PerFhyo5_1KaniRowChangeEventHandler
        
    End Class
    
End Class
