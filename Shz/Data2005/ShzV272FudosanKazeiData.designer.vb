Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ShzV272FudosanKazeiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ShzV272FudosanKazeiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ShzV272FudosanKazeiData"
    
    Private tableT_ShzV272FudosanKazei As T_ShzV272FudosanKazeiDataTable
    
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
            If (Not (ds.Tables("T_ShzV272FudosanKazei")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzV272FudosanKazeiDataTable(ds.Tables("T_ShzV272FudosanKazei")))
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
    Public ReadOnly Property T_ShzV272FudosanKazei() As T_ShzV272FudosanKazeiDataTable
        Get
            Return Me.tableT_ShzV272FudosanKazei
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
        Dim cln As ShzV272FudosanKazeiData = CType(MyBase.Clone,ShzV272FudosanKazeiData)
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
            If (Not (ds.Tables("T_ShzV272FudosanKazei")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzV272FudosanKazeiDataTable(ds.Tables("T_ShzV272FudosanKazei")))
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
        Me.tableT_ShzV272FudosanKazei = CType(MyBase.Tables("T_ShzV272FudosanKazei"),T_ShzV272FudosanKazeiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ShzV272FudosanKazei) Is Nothing) Then
                Me.tableT_ShzV272FudosanKazei.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ShzV272FudosanKazeiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_ShzV272FudosanKazei = New T_ShzV272FudosanKazeiDataTable()
        MyBase.Tables.Add(Me.tableT_ShzV272FudosanKazei)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ShzV272FudosanKazei() As Boolean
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
        Dim ds As ShzV272FudosanKazeiData = New ShzV272FudosanKazeiData()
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
    Public Delegate Sub T_ShzV272FudosanKazeiRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzV272FudosanKazeiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class T_ShzV272FudosanKazeiDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzV272FudosanKazeiRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2C As Global.System.Data.DataColumn
        
        Private columnFudosanKazeiName3 As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei6A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei6B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei7A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei7C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei8A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei8B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei9A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei9B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11C As Global.System.Data.DataColumn
        
        Private columnFudosanKazeiName12 As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei15A As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzV272FudosanKazei"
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
        Public ReadOnly Property FudosanKazei1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei1C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei2B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei2C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazeiName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazeiName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei3A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei3B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei3C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei4A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei4B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei4C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei5A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei5B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei5C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei6A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei6B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei7A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei7CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei7C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei8A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei8B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei9A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei9B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei10BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazeiName12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazeiName12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei15A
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzV272FudosanKazeiRow
            Get
                Return CType(Me.Rows(index),T_ShzV272FudosanKazeiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzV272FudosanKazeiRowChanging As T_ShzV272FudosanKazeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzV272FudosanKazeiRowChanged As T_ShzV272FudosanKazeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzV272FudosanKazeiRowDeleting As T_ShzV272FudosanKazeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzV272FudosanKazeiRowDeleted As T_ShzV272FudosanKazeiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_ShzV272FudosanKazeiRow(ByVal row As T_ShzV272FudosanKazeiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ShzV272FudosanKazeiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal FudosanKazei1A As Decimal,  _
                    ByVal FudosanKazei1B As Decimal,  _
                    ByVal FudosanKazei1C As Decimal,  _
                    ByVal FudosanKazei2A As Decimal,  _
                    ByVal FudosanKazei2B As Decimal,  _
                    ByVal FudosanKazei2C As Decimal,  _
                    ByVal FudosanKazeiName3 As String,  _
                    ByVal FudosanKazei3A As Decimal,  _
                    ByVal FudosanKazei3B As Decimal,  _
                    ByVal FudosanKazei3C As Decimal,  _
                    ByVal FudosanKazei4A As Decimal,  _
                    ByVal FudosanKazei4B As Decimal,  _
                    ByVal FudosanKazei4C As Decimal,  _
                    ByVal FudosanKazei5A As Decimal,  _
                    ByVal FudosanKazei5B As Decimal,  _
                    ByVal FudosanKazei5C As Decimal,  _
                    ByVal FudosanKazei6A As Decimal,  _
                    ByVal FudosanKazei6B As Decimal,  _
                    ByVal FudosanKazei7A As Decimal,  _
                    ByVal FudosanKazei7C As Decimal,  _
                    ByVal FudosanKazei8A As Decimal,  _
                    ByVal FudosanKazei8B As Decimal,  _
                    ByVal FudosanKazei9A As Decimal,  _
                    ByVal FudosanKazei9B As Decimal,  _
                    ByVal FudosanKazei10A As Decimal,  _
                    ByVal FudosanKazei10B As Decimal,  _
                    ByVal FudosanKazei10C As Decimal,  _
                    ByVal FudosanKazei11A As Decimal,  _
                    ByVal FudosanKazei11B As Decimal,  _
                    ByVal FudosanKazei11C As Decimal,  _
                    ByVal FudosanKazeiName12 As String,  _
                    ByVal FudosanKazei12A As Decimal,  _
                    ByVal FudosanKazei12B As Decimal,  _
                    ByVal FudosanKazei12C As Decimal,  _
                    ByVal FudosanKazei13A As Decimal,  _
                    ByVal FudosanKazei13B As Decimal,  _
                    ByVal FudosanKazei13C As Decimal,  _
                    ByVal FudosanKazei14A As Decimal,  _
                    ByVal FudosanKazei14B As Decimal,  _
                    ByVal FudosanKazei14C As Decimal,  _
                    ByVal FudosanKazei15A As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzV272FudosanKazeiRow
            Dim rowT_ShzV272FudosanKazeiRow As T_ShzV272FudosanKazeiRow = CType(Me.NewRow,T_ShzV272FudosanKazeiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, FudosanKazei1A, FudosanKazei1B, FudosanKazei1C, FudosanKazei2A, FudosanKazei2B, FudosanKazei2C, FudosanKazeiName3, FudosanKazei3A, FudosanKazei3B, FudosanKazei3C, FudosanKazei4A, FudosanKazei4B, FudosanKazei4C, FudosanKazei5A, FudosanKazei5B, FudosanKazei5C, FudosanKazei6A, FudosanKazei6B, FudosanKazei7A, FudosanKazei7C, FudosanKazei8A, FudosanKazei8B, FudosanKazei9A, FudosanKazei9B, FudosanKazei10A, FudosanKazei10B, FudosanKazei10C, FudosanKazei11A, FudosanKazei11B, FudosanKazei11C, FudosanKazeiName12, FudosanKazei12A, FudosanKazei12B, FudosanKazei12C, FudosanKazei13A, FudosanKazei13B, FudosanKazei13C, FudosanKazei14A, FudosanKazei14B, FudosanKazei14C, FudosanKazei15A, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzV272FudosanKazeiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzV272FudosanKazeiRow)
            Return rowT_ShzV272FudosanKazeiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzV272FudosanKazeiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzV272FudosanKazeiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzV272FudosanKazeiDataTable = CType(MyBase.Clone,T_ShzV272FudosanKazeiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzV272FudosanKazeiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columnFudosanKazei1A = New Global.System.Data.DataColumn("FudosanKazei1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei1A)
            Me.columnFudosanKazei1B = New Global.System.Data.DataColumn("FudosanKazei1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei1B)
            Me.columnFudosanKazei1C = New Global.System.Data.DataColumn("FudosanKazei1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei1C)
            Me.columnFudosanKazei2A = New Global.System.Data.DataColumn("FudosanKazei2A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei2A)
            Me.columnFudosanKazei2B = New Global.System.Data.DataColumn("FudosanKazei2B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei2B)
            Me.columnFudosanKazei2C = New Global.System.Data.DataColumn("FudosanKazei2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei2C)
            Me.columnFudosanKazeiName3 = New Global.System.Data.DataColumn("FudosanKazeiName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazeiName3)
            Me.columnFudosanKazei3A = New Global.System.Data.DataColumn("FudosanKazei3A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3A)
            Me.columnFudosanKazei3B = New Global.System.Data.DataColumn("FudosanKazei3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3B)
            Me.columnFudosanKazei3C = New Global.System.Data.DataColumn("FudosanKazei3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3C)
            Me.columnFudosanKazei4A = New Global.System.Data.DataColumn("FudosanKazei4A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4A)
            Me.columnFudosanKazei4B = New Global.System.Data.DataColumn("FudosanKazei4B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4B)
            Me.columnFudosanKazei4C = New Global.System.Data.DataColumn("FudosanKazei4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4C)
            Me.columnFudosanKazei5A = New Global.System.Data.DataColumn("FudosanKazei5A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5A)
            Me.columnFudosanKazei5B = New Global.System.Data.DataColumn("FudosanKazei5B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5B)
            Me.columnFudosanKazei5C = New Global.System.Data.DataColumn("FudosanKazei5C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5C)
            Me.columnFudosanKazei6A = New Global.System.Data.DataColumn("FudosanKazei6A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei6A)
            Me.columnFudosanKazei6B = New Global.System.Data.DataColumn("FudosanKazei6B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei6B)
            Me.columnFudosanKazei7A = New Global.System.Data.DataColumn("FudosanKazei7A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei7A)
            Me.columnFudosanKazei7C = New Global.System.Data.DataColumn("FudosanKazei7C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei7C)
            Me.columnFudosanKazei8A = New Global.System.Data.DataColumn("FudosanKazei8A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei8A)
            Me.columnFudosanKazei8B = New Global.System.Data.DataColumn("FudosanKazei8B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei8B)
            Me.columnFudosanKazei9A = New Global.System.Data.DataColumn("FudosanKazei9A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei9A)
            Me.columnFudosanKazei9B = New Global.System.Data.DataColumn("FudosanKazei9B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei9B)
            Me.columnFudosanKazei10A = New Global.System.Data.DataColumn("FudosanKazei10A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10A)
            Me.columnFudosanKazei10B = New Global.System.Data.DataColumn("FudosanKazei10B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10B)
            Me.columnFudosanKazei10C = New Global.System.Data.DataColumn("FudosanKazei10C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10C)
            Me.columnFudosanKazei11A = New Global.System.Data.DataColumn("FudosanKazei11A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11A)
            Me.columnFudosanKazei11B = New Global.System.Data.DataColumn("FudosanKazei11B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11B)
            Me.columnFudosanKazei11C = New Global.System.Data.DataColumn("FudosanKazei11C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11C)
            Me.columnFudosanKazeiName12 = New Global.System.Data.DataColumn("FudosanKazeiName12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazeiName12)
            Me.columnFudosanKazei12A = New Global.System.Data.DataColumn("FudosanKazei12A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12A)
            Me.columnFudosanKazei12B = New Global.System.Data.DataColumn("FudosanKazei12B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12B)
            Me.columnFudosanKazei12C = New Global.System.Data.DataColumn("FudosanKazei12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12C)
            Me.columnFudosanKazei13A = New Global.System.Data.DataColumn("FudosanKazei13A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13A)
            Me.columnFudosanKazei13B = New Global.System.Data.DataColumn("FudosanKazei13B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13B)
            Me.columnFudosanKazei13C = New Global.System.Data.DataColumn("FudosanKazei13C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13C)
            Me.columnFudosanKazei14A = New Global.System.Data.DataColumn("FudosanKazei14A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14A)
            Me.columnFudosanKazei14B = New Global.System.Data.DataColumn("FudosanKazei14B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14B)
            Me.columnFudosanKazei14C = New Global.System.Data.DataColumn("FudosanKazei14C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14C)
            Me.columnFudosanKazei15A = New Global.System.Data.DataColumn("FudosanKazei15A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei15A)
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
        Public Function NewT_ShzV272FudosanKazeiRow() As T_ShzV272FudosanKazeiRow
            Return CType(Me.NewRow,T_ShzV272FudosanKazeiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzV272FudosanKazeiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzV272FudosanKazeiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ShzV272FudosanKazeiRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ShzV272FudosanKazeiRowChanged(Me, New T_ShzV272FudosanKazeiRowChangeEvent(CType(e.Row,T_ShzV272FudosanKazeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzV272FudosanKazeiRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ShzV272FudosanKazeiRowChanging(Me, New T_ShzV272FudosanKazeiRowChangeEvent(CType(e.Row,T_ShzV272FudosanKazeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzV272FudosanKazeiRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzV272FudosanKazeiRowDeleted(Me, New T_ShzV272FudosanKazeiRowChangeEvent(CType(e.Row,T_ShzV272FudosanKazeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzV272FudosanKazeiRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzV272FudosanKazeiRowDeleting(Me, New T_ShzV272FudosanKazeiRowChangeEvent(CType(e.Row,T_ShzV272FudosanKazeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzV272FudosanKazeiRow(ByVal row As T_ShzV272FudosanKazeiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzV272FudosanKazeiData = New ShzV272FudosanKazeiData()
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
            attribute2.FixedValue = "T_ShzV272FudosanKazeiDataTable"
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
    Public Class T_ShzV272FudosanKazeiRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzV272FudosanKazei As T_ShzV272FudosanKazeiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzV272FudosanKazei = CType(Me.Table,T_ShzV272FudosanKazeiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me.NJimushoID)
            End Get
            Set
                Me.NJimushoID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me.NNaibuID)
            End Get
            Set
                Me.NNaibuID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei1A() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei1A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei1A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei1A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei1B() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei1B() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei1B)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei1B = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei1C() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei1C() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei1C)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei1C = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2A() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei2A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei2A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei2A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei2A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2B() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei2B() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei2B)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei2B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei2B = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2C() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei2C() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei2C)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei2C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei2C = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazeiName3() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazeiName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazeiName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazeiName3() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NFudosanKazeiName3)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazeiName3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazeiName3 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3A() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei3A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei3A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei3A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei3A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3B() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei3B() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei3B)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei3B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei3B = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3C() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei3C() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei3C)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei3C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei3C = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4A() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei4A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei4A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei4A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei4A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4B() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei4B() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei4B)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei4B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei4B = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4C() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei4C() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei4C)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei4C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei4C = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5A() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei5A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei5A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei5A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei5A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5B() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei5BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei5B() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei5B)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei5B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei5B = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5C() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei5CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei5C() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei5C)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei5C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei5C = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei6A() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei6A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei6A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei6A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei6A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei6B() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei6BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei6B() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei6B)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei6B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei6B = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei7A() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei7A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei7A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei7A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei7A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei7C() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei7CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei7CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei7C() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei7C)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei7C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei7C = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei8A() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei8A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei8A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei8A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei8A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei8B() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei8B() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei8B)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei8B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei8B = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei9A() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei9A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei9A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei9A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei9A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei9B() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei9B() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei9B)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei9B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei9B = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei10A() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei10AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei10A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei10A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei10A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei10A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei10B() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei10BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei10BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei10B() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei10B)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei10B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei10B = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei10C() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei10C() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei10C)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei10C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei10C = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei11A() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei11AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei11A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei11A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei11A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei11A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei11B() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei11B() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei11B)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei11B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei11B = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei11C() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei11C() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei11C)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei11C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei11C = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazeiName12() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazeiName12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazeiName12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazeiName12() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NFudosanKazeiName12)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazeiName12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazeiName12 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei12A() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei12AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei12A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei12A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei12A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei12A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei12B() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei12B() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei12B)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei12B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei12B = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei12C() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei12C() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei12C)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei12C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei12C = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei13A() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei13AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei13AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei13A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei13A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei13A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei13A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei13B() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei13BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei13BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei13B() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei13B)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei13B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei13B = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei13C() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei13C() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei13C)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei13C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei13C = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei14A() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei14AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei14AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei14A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei14A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei14A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei14A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei14B() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei14BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei14B() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei14B)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei14B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei14B = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei14C() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei14CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei14C() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei14C)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei14C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei14C = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei15A() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei15AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei15AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei15A() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NFudosanKazei15A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'FudosanKazei15A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFudosanKazei15A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzV272FudosanKazei.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzV272FudosanKazei.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NLastUpdateUserID)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'LastUpdateUserID' の値は DBNull です。", e)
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
                Return Me(Me.tableT_ShzV272FudosanKazei.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzV272FudosanKazei.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272FudosanKazei' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272FudosanKazei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei1ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei1AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei1ANull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei1BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei1BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei1BNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei1CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei1CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei1CNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei2ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei2AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei2ANull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei2AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei2BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei2BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei2BNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei2BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei2CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei2CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei2CNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei2CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazeiName3Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazeiName3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazeiName3Null()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazeiName3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei3ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei3AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei3ANull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei3AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei3BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei3BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei3BNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei3BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei3CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei3CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei3CNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei3CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei4ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei4AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei4ANull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei4AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei4BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei4BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei4BNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei4BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei4CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei4CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei4CNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei4CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei5ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei5AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei5ANull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei5AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei5BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei5BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei5BNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei5BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei5CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei5CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei5CNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei5CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei6ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei6AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei6ANull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei6AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei6BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei6BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei6BNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei6BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei7ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei7AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei7ANull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei7AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei7CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei7CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei7CNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei7CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei8ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei8AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei8ANull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei8AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei8BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei8BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei8BNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei8BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei9ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei9AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei9ANull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei9AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei9BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei9BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei9BNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei9BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei10ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei10AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei10ANull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei10AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei10BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei10BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei10BNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei10BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei10CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei10CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei10CNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei10CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei11ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei11AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei11ANull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei11AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei11BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei11BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei11BNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei11BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei11CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei11CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei11CNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei11CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazeiName12Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazeiName12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazeiName12Null()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazeiName12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei12ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei12AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei12ANull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei12AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei12BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei12BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei12BNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei12BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei12CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei12CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei12CNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei12CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei13ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei13AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei13ANull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei13AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei13BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei13BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei13BNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei13BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei13CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei13CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei13CNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei13CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei14ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei14AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei14ANull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei14AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei14BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei14BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei14BNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei14BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei14CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei14CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei14CNull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei14CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFudosanKazei15ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.FudosanKazei15AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFudosanKazei15ANull()
            Me(Me.tableT_ShzV272FudosanKazei.FudosanKazei15AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableT_ShzV272FudosanKazei.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzV272FudosanKazei.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272FudosanKazei.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ShzV272FudosanKazei.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class T_ShzV272FudosanKazeiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzV272FudosanKazeiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As T_ShzV272FudosanKazeiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As T_ShzV272FudosanKazeiRow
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
