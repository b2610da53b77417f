Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ShzVR030Fhyo4_3KaniData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ShzVR030Fhyo4_3KaniData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ShzVR030Fhyo4_3KaniData"
    
    Private tableT_ShzVR030Fhyo4_3Kani As T_ShzVR030Fhyo4_3KaniDataTable
    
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
            If (Not (ds.Tables("T_ShzVR030Fhyo4_3Kani")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzVR030Fhyo4_3KaniDataTable(ds.Tables("T_ShzVR030Fhyo4_3Kani")))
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
    Public ReadOnly Property T_ShzVR030Fhyo4_3Kani() As T_ShzVR030Fhyo4_3KaniDataTable
        Get
            Return Me.tableT_ShzVR030Fhyo4_3Kani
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
        Dim cln As ShzVR030Fhyo4_3KaniData = CType(MyBase.Clone,ShzVR030Fhyo4_3KaniData)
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
            If (Not (ds.Tables("T_ShzVR030Fhyo4_3Kani")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzVR030Fhyo4_3KaniDataTable(ds.Tables("T_ShzVR030Fhyo4_3Kani")))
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
        Me.tableT_ShzVR030Fhyo4_3Kani = CType(MyBase.Tables("T_ShzVR030Fhyo4_3Kani"),T_ShzVR030Fhyo4_3KaniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ShzVR030Fhyo4_3Kani) Is Nothing) Then
                Me.tableT_ShzVR030Fhyo4_3Kani.InitVars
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
        Me.tableT_ShzVR030Fhyo4_3Kani = New T_ShzVR030Fhyo4_3KaniDataTable()
        MyBase.Tables.Add(Me.tableT_ShzVR030Fhyo4_3Kani)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ShzVR030Fhyo4_3Kani() As Boolean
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
        Dim ds As ShzVR030Fhyo4_3KaniData = New ShzVR030Fhyo4_3KaniData()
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
    Public Delegate Sub T_ShzVR030Fhyo4_3KaniRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzVR030Fhyo4_3KaniRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class T_ShzVR030Fhyo4_3KaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR030Fhyo4_3KaniRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku1A As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku1B As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku1C As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku1_1A As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku1_1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku1_1B As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku1_1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku1_1C As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku2A As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku2B As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku2C As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku3A As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku3B As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku3C As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku4A As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku4AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku4B As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku4BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku4C As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku5A As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku5AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku5B As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku5BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku5C As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku6A As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku6B As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku6C As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku7A As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku7B As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku7C As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku8C As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku9C As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku10C As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku10CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku11C As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku11CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku12C As Global.System.Data.DataColumn
        
        Private columnFhyo4_3Kingaku13C As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzVR030Fhyo4_3Kani"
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
        Public ReadOnly Property Fhyo4_3Kingaku1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku1AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku1AKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku1BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku1BKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku1C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku1_1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku1_1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku1_1AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku1_1AKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku1_1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku1_1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku1_1BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku1_1BKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku1_1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku1_1C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku2B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku2C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku3A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku3B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku3C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku4A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku4AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku4AKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku4B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku4BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku4BKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku4C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku5A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku5AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku5AKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku5B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku5BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku5BKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku5C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku6A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku6B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku6CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku6C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku7A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku7BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku7B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku7CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku7C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku8C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku9C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku10C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku10CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku10CKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku11C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku11CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku11CKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku12C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fhyo4_3Kingaku13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo4_3Kingaku13C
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzVR030Fhyo4_3KaniRow
            Get
                Return CType(Me.Rows(index),T_ShzVR030Fhyo4_3KaniRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR030Fhyo4_3KaniRowChanging As T_ShzVR030Fhyo4_3KaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR030Fhyo4_3KaniRowChanged As T_ShzVR030Fhyo4_3KaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR030Fhyo4_3KaniRowDeleting As T_ShzVR030Fhyo4_3KaniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR030Fhyo4_3KaniRowDeleted As T_ShzVR030Fhyo4_3KaniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_ShzVR030Fhyo4_3KaniRow(ByVal row As T_ShzVR030Fhyo4_3KaniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ShzVR030Fhyo4_3KaniRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal Fhyo4_3Kingaku1A As Decimal,  _
                    ByVal Fhyo4_3Kingaku1AKbn As Boolean,  _
                    ByVal Fhyo4_3Kingaku1B As Decimal,  _
                    ByVal Fhyo4_3Kingaku1BKbn As Boolean,  _
                    ByVal Fhyo4_3Kingaku1C As Decimal,  _
                    ByVal Fhyo4_3Kingaku1_1A As Decimal,  _
                    ByVal Fhyo4_3Kingaku1_1AKbn As Boolean,  _
                    ByVal Fhyo4_3Kingaku1_1B As Decimal,  _
                    ByVal Fhyo4_3Kingaku1_1BKbn As Boolean,  _
                    ByVal Fhyo4_3Kingaku1_1C As Decimal,  _
                    ByVal Fhyo4_3Kingaku2A As Decimal,  _
                    ByVal Fhyo4_3Kingaku2B As Decimal,  _
                    ByVal Fhyo4_3Kingaku2C As Decimal,  _
                    ByVal Fhyo4_3Kingaku3A As Decimal,  _
                    ByVal Fhyo4_3Kingaku3B As Decimal,  _
                    ByVal Fhyo4_3Kingaku3C As Decimal,  _
                    ByVal Fhyo4_3Kingaku4A As Decimal,  _
                    ByVal Fhyo4_3Kingaku4AKbn As Boolean,  _
                    ByVal Fhyo4_3Kingaku4B As Decimal,  _
                    ByVal Fhyo4_3Kingaku4BKbn As Boolean,  _
                    ByVal Fhyo4_3Kingaku4C As Decimal,  _
                    ByVal Fhyo4_3Kingaku5A As Decimal,  _
                    ByVal Fhyo4_3Kingaku5AKbn As Boolean,  _
                    ByVal Fhyo4_3Kingaku5B As Decimal,  _
                    ByVal Fhyo4_3Kingaku5BKbn As Boolean,  _
                    ByVal Fhyo4_3Kingaku5C As Decimal,  _
                    ByVal Fhyo4_3Kingaku6A As Decimal,  _
                    ByVal Fhyo4_3Kingaku6B As Decimal,  _
                    ByVal Fhyo4_3Kingaku6C As Decimal,  _
                    ByVal Fhyo4_3Kingaku7A As Decimal,  _
                    ByVal Fhyo4_3Kingaku7B As Decimal,  _
                    ByVal Fhyo4_3Kingaku7C As Decimal,  _
                    ByVal Fhyo4_3Kingaku8C As Decimal,  _
                    ByVal Fhyo4_3Kingaku9C As Decimal,  _
                    ByVal Fhyo4_3Kingaku10C As Decimal,  _
                    ByVal Fhyo4_3Kingaku10CKbn As Boolean,  _
                    ByVal Fhyo4_3Kingaku11C As Decimal,  _
                    ByVal Fhyo4_3Kingaku11CKbn As Boolean,  _
                    ByVal Fhyo4_3Kingaku12C As Decimal,  _
                    ByVal Fhyo4_3Kingaku13C As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzVR030Fhyo4_3KaniRow
            Dim rowT_ShzVR030Fhyo4_3KaniRow As T_ShzVR030Fhyo4_3KaniRow = CType(Me.NewRow,T_ShzVR030Fhyo4_3KaniRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo4_3Kingaku1A, Fhyo4_3Kingaku1AKbn, Fhyo4_3Kingaku1B, Fhyo4_3Kingaku1BKbn, Fhyo4_3Kingaku1C, Fhyo4_3Kingaku1_1A, Fhyo4_3Kingaku1_1AKbn, Fhyo4_3Kingaku1_1B, Fhyo4_3Kingaku1_1BKbn, Fhyo4_3Kingaku1_1C, Fhyo4_3Kingaku2A, Fhyo4_3Kingaku2B, Fhyo4_3Kingaku2C, Fhyo4_3Kingaku3A, Fhyo4_3Kingaku3B, Fhyo4_3Kingaku3C, Fhyo4_3Kingaku4A, Fhyo4_3Kingaku4AKbn, Fhyo4_3Kingaku4B, Fhyo4_3Kingaku4BKbn, Fhyo4_3Kingaku4C, Fhyo4_3Kingaku5A, Fhyo4_3Kingaku5AKbn, Fhyo4_3Kingaku5B, Fhyo4_3Kingaku5BKbn, Fhyo4_3Kingaku5C, Fhyo4_3Kingaku6A, Fhyo4_3Kingaku6B, Fhyo4_3Kingaku6C, Fhyo4_3Kingaku7A, Fhyo4_3Kingaku7B, Fhyo4_3Kingaku7C, Fhyo4_3Kingaku8C, Fhyo4_3Kingaku9C, Fhyo4_3Kingaku10C, Fhyo4_3Kingaku10CKbn, Fhyo4_3Kingaku11C, Fhyo4_3Kingaku11CKbn, Fhyo4_3Kingaku12C, Fhyo4_3Kingaku13C, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzVR030Fhyo4_3KaniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzVR030Fhyo4_3KaniRow)
            Return rowT_ShzVR030Fhyo4_3KaniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzVR030Fhyo4_3KaniRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzVR030Fhyo4_3KaniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzVR030Fhyo4_3KaniDataTable = CType(MyBase.Clone,T_ShzVR030Fhyo4_3KaniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzVR030Fhyo4_3KaniDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo4_3Kingaku1A = MyBase.Columns("Fhyo4_3Kingaku1A")
            Me.columnFhyo4_3Kingaku1AKbn = MyBase.Columns("Fhyo4_3Kingaku1AKbn")
            Me.columnFhyo4_3Kingaku1B = MyBase.Columns("Fhyo4_3Kingaku1B")
            Me.columnFhyo4_3Kingaku1BKbn = MyBase.Columns("Fhyo4_3Kingaku1BKbn")
            Me.columnFhyo4_3Kingaku1C = MyBase.Columns("Fhyo4_3Kingaku1C")
            Me.columnFhyo4_3Kingaku1_1A = MyBase.Columns("Fhyo4_3Kingaku1_1A")
            Me.columnFhyo4_3Kingaku1_1AKbn = MyBase.Columns("Fhyo4_3Kingaku1_1AKbn")
            Me.columnFhyo4_3Kingaku1_1B = MyBase.Columns("Fhyo4_3Kingaku1_1B")
            Me.columnFhyo4_3Kingaku1_1BKbn = MyBase.Columns("Fhyo4_3Kingaku1_1BKbn")
            Me.columnFhyo4_3Kingaku1_1C = MyBase.Columns("Fhyo4_3Kingaku1_1C")
            Me.columnFhyo4_3Kingaku2A = MyBase.Columns("Fhyo4_3Kingaku2A")
            Me.columnFhyo4_3Kingaku2B = MyBase.Columns("Fhyo4_3Kingaku2B")
            Me.columnFhyo4_3Kingaku2C = MyBase.Columns("Fhyo4_3Kingaku2C")
            Me.columnFhyo4_3Kingaku3A = MyBase.Columns("Fhyo4_3Kingaku3A")
            Me.columnFhyo4_3Kingaku3B = MyBase.Columns("Fhyo4_3Kingaku3B")
            Me.columnFhyo4_3Kingaku3C = MyBase.Columns("Fhyo4_3Kingaku3C")
            Me.columnFhyo4_3Kingaku4A = MyBase.Columns("Fhyo4_3Kingaku4A")
            Me.columnFhyo4_3Kingaku4AKbn = MyBase.Columns("Fhyo4_3Kingaku4AKbn")
            Me.columnFhyo4_3Kingaku4B = MyBase.Columns("Fhyo4_3Kingaku4B")
            Me.columnFhyo4_3Kingaku4BKbn = MyBase.Columns("Fhyo4_3Kingaku4BKbn")
            Me.columnFhyo4_3Kingaku4C = MyBase.Columns("Fhyo4_3Kingaku4C")
            Me.columnFhyo4_3Kingaku5A = MyBase.Columns("Fhyo4_3Kingaku5A")
            Me.columnFhyo4_3Kingaku5AKbn = MyBase.Columns("Fhyo4_3Kingaku5AKbn")
            Me.columnFhyo4_3Kingaku5B = MyBase.Columns("Fhyo4_3Kingaku5B")
            Me.columnFhyo4_3Kingaku5BKbn = MyBase.Columns("Fhyo4_3Kingaku5BKbn")
            Me.columnFhyo4_3Kingaku5C = MyBase.Columns("Fhyo4_3Kingaku5C")
            Me.columnFhyo4_3Kingaku6A = MyBase.Columns("Fhyo4_3Kingaku6A")
            Me.columnFhyo4_3Kingaku6B = MyBase.Columns("Fhyo4_3Kingaku6B")
            Me.columnFhyo4_3Kingaku6C = MyBase.Columns("Fhyo4_3Kingaku6C")
            Me.columnFhyo4_3Kingaku7A = MyBase.Columns("Fhyo4_3Kingaku7A")
            Me.columnFhyo4_3Kingaku7B = MyBase.Columns("Fhyo4_3Kingaku7B")
            Me.columnFhyo4_3Kingaku7C = MyBase.Columns("Fhyo4_3Kingaku7C")
            Me.columnFhyo4_3Kingaku8C = MyBase.Columns("Fhyo4_3Kingaku8C")
            Me.columnFhyo4_3Kingaku9C = MyBase.Columns("Fhyo4_3Kingaku9C")
            Me.columnFhyo4_3Kingaku10C = MyBase.Columns("Fhyo4_3Kingaku10C")
            Me.columnFhyo4_3Kingaku10CKbn = MyBase.Columns("Fhyo4_3Kingaku10CKbn")
            Me.columnFhyo4_3Kingaku11C = MyBase.Columns("Fhyo4_3Kingaku11C")
            Me.columnFhyo4_3Kingaku11CKbn = MyBase.Columns("Fhyo4_3Kingaku11CKbn")
            Me.columnFhyo4_3Kingaku12C = MyBase.Columns("Fhyo4_3Kingaku12C")
            Me.columnFhyo4_3Kingaku13C = MyBase.Columns("Fhyo4_3Kingaku13C")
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
            Me.columnFhyo4_3Kingaku1A = New Global.System.Data.DataColumn("Fhyo4_3Kingaku1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku1A)
            Me.columnFhyo4_3Kingaku1AKbn = New Global.System.Data.DataColumn("Fhyo4_3Kingaku1AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku1AKbn)
            Me.columnFhyo4_3Kingaku1B = New Global.System.Data.DataColumn("Fhyo4_3Kingaku1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku1B)
            Me.columnFhyo4_3Kingaku1BKbn = New Global.System.Data.DataColumn("Fhyo4_3Kingaku1BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku1BKbn)
            Me.columnFhyo4_3Kingaku1C = New Global.System.Data.DataColumn("Fhyo4_3Kingaku1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku1C)
            Me.columnFhyo4_3Kingaku1_1A = New Global.System.Data.DataColumn("Fhyo4_3Kingaku1_1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku1_1A)
            Me.columnFhyo4_3Kingaku1_1AKbn = New Global.System.Data.DataColumn("Fhyo4_3Kingaku1_1AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku1_1AKbn)
            Me.columnFhyo4_3Kingaku1_1B = New Global.System.Data.DataColumn("Fhyo4_3Kingaku1_1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku1_1B)
            Me.columnFhyo4_3Kingaku1_1BKbn = New Global.System.Data.DataColumn("Fhyo4_3Kingaku1_1BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku1_1BKbn)
            Me.columnFhyo4_3Kingaku1_1C = New Global.System.Data.DataColumn("Fhyo4_3Kingaku1_1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku1_1C)
            Me.columnFhyo4_3Kingaku2A = New Global.System.Data.DataColumn("Fhyo4_3Kingaku2A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku2A)
            Me.columnFhyo4_3Kingaku2B = New Global.System.Data.DataColumn("Fhyo4_3Kingaku2B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku2B)
            Me.columnFhyo4_3Kingaku2C = New Global.System.Data.DataColumn("Fhyo4_3Kingaku2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku2C)
            Me.columnFhyo4_3Kingaku3A = New Global.System.Data.DataColumn("Fhyo4_3Kingaku3A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku3A)
            Me.columnFhyo4_3Kingaku3B = New Global.System.Data.DataColumn("Fhyo4_3Kingaku3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku3B)
            Me.columnFhyo4_3Kingaku3C = New Global.System.Data.DataColumn("Fhyo4_3Kingaku3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku3C)
            Me.columnFhyo4_3Kingaku4A = New Global.System.Data.DataColumn("Fhyo4_3Kingaku4A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku4A)
            Me.columnFhyo4_3Kingaku4AKbn = New Global.System.Data.DataColumn("Fhyo4_3Kingaku4AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku4AKbn)
            Me.columnFhyo4_3Kingaku4B = New Global.System.Data.DataColumn("Fhyo4_3Kingaku4B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku4B)
            Me.columnFhyo4_3Kingaku4BKbn = New Global.System.Data.DataColumn("Fhyo4_3Kingaku4BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku4BKbn)
            Me.columnFhyo4_3Kingaku4C = New Global.System.Data.DataColumn("Fhyo4_3Kingaku4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku4C)
            Me.columnFhyo4_3Kingaku5A = New Global.System.Data.DataColumn("Fhyo4_3Kingaku5A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku5A)
            Me.columnFhyo4_3Kingaku5AKbn = New Global.System.Data.DataColumn("Fhyo4_3Kingaku5AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku5AKbn)
            Me.columnFhyo4_3Kingaku5B = New Global.System.Data.DataColumn("Fhyo4_3Kingaku5B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku5B)
            Me.columnFhyo4_3Kingaku5BKbn = New Global.System.Data.DataColumn("Fhyo4_3Kingaku5BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku5BKbn)
            Me.columnFhyo4_3Kingaku5C = New Global.System.Data.DataColumn("Fhyo4_3Kingaku5C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku5C)
            Me.columnFhyo4_3Kingaku6A = New Global.System.Data.DataColumn("Fhyo4_3Kingaku6A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku6A)
            Me.columnFhyo4_3Kingaku6B = New Global.System.Data.DataColumn("Fhyo4_3Kingaku6B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku6B)
            Me.columnFhyo4_3Kingaku6C = New Global.System.Data.DataColumn("Fhyo4_3Kingaku6C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku6C)
            Me.columnFhyo4_3Kingaku7A = New Global.System.Data.DataColumn("Fhyo4_3Kingaku7A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku7A)
            Me.columnFhyo4_3Kingaku7B = New Global.System.Data.DataColumn("Fhyo4_3Kingaku7B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku7B)
            Me.columnFhyo4_3Kingaku7C = New Global.System.Data.DataColumn("Fhyo4_3Kingaku7C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku7C)
            Me.columnFhyo4_3Kingaku8C = New Global.System.Data.DataColumn("Fhyo4_3Kingaku8C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku8C)
            Me.columnFhyo4_3Kingaku9C = New Global.System.Data.DataColumn("Fhyo4_3Kingaku9C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku9C)
            Me.columnFhyo4_3Kingaku10C = New Global.System.Data.DataColumn("Fhyo4_3Kingaku10C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku10C)
            Me.columnFhyo4_3Kingaku10CKbn = New Global.System.Data.DataColumn("Fhyo4_3Kingaku10CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku10CKbn)
            Me.columnFhyo4_3Kingaku11C = New Global.System.Data.DataColumn("Fhyo4_3Kingaku11C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku11C)
            Me.columnFhyo4_3Kingaku11CKbn = New Global.System.Data.DataColumn("Fhyo4_3Kingaku11CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku11CKbn)
            Me.columnFhyo4_3Kingaku12C = New Global.System.Data.DataColumn("Fhyo4_3Kingaku12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku12C)
            Me.columnFhyo4_3Kingaku13C = New Global.System.Data.DataColumn("Fhyo4_3Kingaku13C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo4_3Kingaku13C)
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
        Public Function NewT_ShzVR030Fhyo4_3KaniRow() As T_ShzVR030Fhyo4_3KaniRow
            Return CType(Me.NewRow,T_ShzVR030Fhyo4_3KaniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzVR030Fhyo4_3KaniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzVR030Fhyo4_3KaniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ShzVR030Fhyo4_3KaniRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ShzVR030Fhyo4_3KaniRowChanged(Me, New T_ShzVR030Fhyo4_3KaniRowChangeEvent(CType(e.Row,T_ShzVR030Fhyo4_3KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzVR030Fhyo4_3KaniRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ShzVR030Fhyo4_3KaniRowChanging(Me, New T_ShzVR030Fhyo4_3KaniRowChangeEvent(CType(e.Row,T_ShzVR030Fhyo4_3KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzVR030Fhyo4_3KaniRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzVR030Fhyo4_3KaniRowDeleted(Me, New T_ShzVR030Fhyo4_3KaniRowChangeEvent(CType(e.Row,T_ShzVR030Fhyo4_3KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzVR030Fhyo4_3KaniRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzVR030Fhyo4_3KaniRowDeleting(Me, New T_ShzVR030Fhyo4_3KaniRowChangeEvent(CType(e.Row,T_ShzVR030Fhyo4_3KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzVR030Fhyo4_3KaniRow(ByVal row As T_ShzVR030Fhyo4_3KaniRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzVR030Fhyo4_3KaniData = New ShzVR030Fhyo4_3KaniData()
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
            attribute2.FixedValue = "T_ShzVR030Fhyo4_3KaniDataTable"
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
    Public Class T_ShzVR030Fhyo4_3KaniRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzVR030Fhyo4_3Kani As T_ShzVR030Fhyo4_3KaniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzVR030Fhyo4_3Kani = CType(Me.Table,T_ShzVR030Fhyo4_3KaniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR030Fhyo4_3Kani.JimushoIDColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzVR030Fhyo4_3Kani.NaibuIDColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku1A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku1A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku1AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku1AKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1AKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku1AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku1B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku1B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku1BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku1BKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1BKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku1BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku1C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku1C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku1_1A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku1_1A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku1_1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku1_1AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku1_1AKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1AKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku1_1AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku1_1B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku1_1B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku1_1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku1_1BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku1_1BKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1BKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku1_1BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku1_1C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku1_1C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku1_1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku2A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku2A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku2A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku2B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku2B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku2B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku2C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku2C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku2C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku3A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku3A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku3A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku3B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku3B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku3B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku3C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku3C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku3C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku4A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku4A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku4A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku4AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku4AKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4AKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku4AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku4B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku4B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku4B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku4BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku4BKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4BKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku4BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku4C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku4C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku4C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku5A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku5A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku5A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku5AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku5AKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5AKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku5AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku5B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku5B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku5B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku5BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku5BKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5BKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku5BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku5C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku5C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku5C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku6A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku6A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku6A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku6B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku6B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku6B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku6C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku6C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku6C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku7A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku7A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku7A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku7B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku7B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku7B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku7C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku7C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku7C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku8C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku8C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku8CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku8C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku9C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku9C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku9CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku9C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku10C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku10C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku10CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku10C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku10CKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku10CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku10CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku10CKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku10CKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku10CKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku10CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku11C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku11C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku11CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku11C' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku11CKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku11CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku11CKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku11CKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku11CKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku12C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku12C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku12CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku12C' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_3Kingaku13C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_3Kingaku13C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku13CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'Fhyo4_3Kingaku13C' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR030Fhyo4_3Kani.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR030Fhyo4_3Kani.LastUpdateUserIDColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'LastUpdateUserID' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo4_3Kani.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR030Fhyo4_3Kani.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo4_3Kani' にある列 'LastUpdateTime' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo4_3Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku1ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku1ANull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku1AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1AKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku1AKbnNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku1BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku1BNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku1BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1BKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku1BKbnNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku1CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku1CNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku1_1ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku1_1ANull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku1_1AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1AKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku1_1AKbnNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku1_1BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku1_1BNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku1_1BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1BKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku1_1BKbnNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku1_1CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku1_1CNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku1_1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku2ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku2ANull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku2BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku2BNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku2CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku2CNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku2CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku3ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku3ANull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku3BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku3BNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku3CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku3CNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku3CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku4ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku4ANull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku4AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4AKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku4AKbnNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku4BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku4BNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku4BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4BKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku4BKbnNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku4CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku4CNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku4CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku5ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku5ANull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku5AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5AKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku5AKbnNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku5BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku5BNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku5BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5BKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku5BKbnNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku5CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku5CNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku5CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku6ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku6ANull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku6BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku6BNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku6CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku6CNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku6CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku7ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku7ANull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku7BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku7BNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku7CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku7CNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku7CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku8CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku8CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku8CNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku8CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku9CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku9CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku9CNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku9CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku10CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku10CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku10CNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku10CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku10CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku10CKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku10CKbnNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku10CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku11CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku11CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku11CNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku11CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku11CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku11CKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku11CKbnNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku11CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku12CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku12CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku12CNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku12CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFhyo4_3Kingaku13CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku13CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFhyo4_3Kingaku13CNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.Fhyo4_3Kingaku13CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR030Fhyo4_3Kani.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ShzVR030Fhyo4_3Kani.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class T_ShzVR030Fhyo4_3KaniRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzVR030Fhyo4_3KaniRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As T_ShzVR030Fhyo4_3KaniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As T_ShzVR030Fhyo4_3KaniRow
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
