Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CShzShohizeigakuData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CShzShohizeigakuData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CShzShohizeigakuData"

    Private tableC_ShzShohizeigaku As C_ShzShohizeigakuDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("C_ShzShohizeigaku")) Is Nothing) Then
                MyBase.Tables.Add(New C_ShzShohizeigakuDataTable(ds.Tables("C_ShzShohizeigaku")))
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
    Public ReadOnly Property C_ShzShohizeigaku() As C_ShzShohizeigakuDataTable
        Get
            Return Me.tableC_ShzShohizeigaku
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
        Dim cln As CShzShohizeigakuData = CType(MyBase.Clone,CShzShohizeigakuData)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("C_ShzShohizeigaku")) Is Nothing) Then
                MyBase.Tables.Add(New C_ShzShohizeigakuDataTable(ds.Tables("C_ShzShohizeigaku")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableC_ShzShohizeigaku = CType(MyBase.Tables("C_ShzShohizeigaku"),C_ShzShohizeigakuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ShzShohizeigaku) Is Nothing) Then
                Me.tableC_ShzShohizeigaku.InitVars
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
        Me.tableC_ShzShohizeigaku = New C_ShzShohizeigakuDataTable
        MyBase.Tables.Add(Me.tableC_ShzShohizeigaku)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ShzShohizeigaku() As Boolean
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
        Dim ds As CShzShohizeigakuData = New CShzShohizeigakuData
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Delegate Sub C_ShzShohizeigakuRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ShzShohizeigakuRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ShzShohizeigakuDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ShzShohizeigakuRow)
        
        Private columnShinkokushoKbn As Global.System.Data.DataColumn
        
        Private columnFromKazeiKikan As Global.System.Data.DataColumn
        
        Private columnToKazeiKikan As Global.System.Data.DataColumn
        
        Private columnFromChukanShinkokuKikan As Global.System.Data.DataColumn
        
        Private columnToChukanShinkokuKikan As Global.System.Data.DataColumn
        
        Private columnKojoFusokuKanpuZeigaku As Global.System.Data.DataColumn
        
        Private columnSashihikiZeigaku As Global.System.Data.DataColumn
        
        Private columnChukanNofuZeigaku As Global.System.Data.DataColumn
        
        Private columnNofuZeigaku As Global.System.Data.DataColumn
        
        Private columnChukanNofuKanpuZeigaku As Global.System.Data.DataColumn
        
        Private columnKanpuJotoWarigaku As Global.System.Data.DataColumn
        
        Private columnChukanNofuJotoWarigaku As Global.System.Data.DataColumn
        
        Private columnNofuJotoWarigaku As Global.System.Data.DataColumn
        
        Private columnChukanNofuKanpuJotoWarigaku As Global.System.Data.DataColumn
        
        Private columnShohizeiChihoShohizeiGokeiZeigaku As Global.System.Data.DataColumn
        
        Private columnTokiKazeiUriagedaka As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ShzShohizeigaku"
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
        Public ReadOnly Property ShinkokushoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokushoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromKazeiKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromKazeiKikan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToKazeiKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToKazeiKikan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromChukanShinkokuKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromChukanShinkokuKikan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToChukanShinkokuKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToChukanShinkokuKikan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoFusokuKanpuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoFusokuKanpuZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChukanNofuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanNofuZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChukanNofuKanpuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanNofuKanpuZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KanpuJotoWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanpuJotoWarigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChukanNofuJotoWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanNofuJotoWarigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuJotoWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJotoWarigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChukanNofuKanpuJotoWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanNofuKanpuJotoWarigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiChihoShohizeiGokeiZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiChihoShohizeiGokeiZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKazeiUriagedakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKazeiUriagedaka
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ShzShohizeigakuRow
            Get
                Return CType(Me.Rows(index),C_ShzShohizeigakuRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ShzShohizeigakuRowChanging As C_ShzShohizeigakuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ShzShohizeigakuRowChanged As C_ShzShohizeigakuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ShzShohizeigakuRowDeleting As C_ShzShohizeigakuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ShzShohizeigakuRowDeleted As C_ShzShohizeigakuRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ShzShohizeigakuRow(ByVal row As C_ShzShohizeigakuRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ShzShohizeigakuRow( _
                    ByVal ShinkokushoKbn As String,  _
                    ByVal FromKazeiKikan As Date,  _
                    ByVal ToKazeiKikan As Date,  _
                    ByVal FromChukanShinkokuKikan As Date,  _
                    ByVal ToChukanShinkokuKikan As Date,  _
                    ByVal KojoFusokuKanpuZeigaku As Decimal,  _
                    ByVal SashihikiZeigaku As Decimal,  _
                    ByVal ChukanNofuZeigaku As Decimal,  _
                    ByVal NofuZeigaku As Decimal,  _
                    ByVal ChukanNofuKanpuZeigaku As Decimal,  _
                    ByVal KanpuJotoWarigaku As Decimal,  _
                    ByVal ChukanNofuJotoWarigaku As Decimal,  _
                    ByVal NofuJotoWarigaku As Decimal,  _
                    ByVal ChukanNofuKanpuJotoWarigaku As Decimal,  _
                    ByVal ShohizeiChihoShohizeiGokeiZeigaku As Decimal,  _
                    ByVal TokiKazeiUriagedaka As Decimal) As C_ShzShohizeigakuRow
            Dim rowC_ShzShohizeigakuRow As C_ShzShohizeigakuRow = CType(Me.NewRow,C_ShzShohizeigakuRow)
            Dim columnValuesArray() As Object = New Object() {ShinkokushoKbn, FromKazeiKikan, ToKazeiKikan, FromChukanShinkokuKikan, ToChukanShinkokuKikan, KojoFusokuKanpuZeigaku, SashihikiZeigaku, ChukanNofuZeigaku, NofuZeigaku, ChukanNofuKanpuZeigaku, KanpuJotoWarigaku, ChukanNofuJotoWarigaku, NofuJotoWarigaku, ChukanNofuKanpuJotoWarigaku, ShohizeiChihoShohizeiGokeiZeigaku, TokiKazeiUriagedaka}
            rowC_ShzShohizeigakuRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ShzShohizeigakuRow)
            Return rowC_ShzShohizeigakuRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ShzShohizeigakuDataTable = CType(MyBase.Clone,C_ShzShohizeigakuDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ShzShohizeigakuDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnShinkokushoKbn = MyBase.Columns("ShinkokushoKbn")
            Me.columnFromKazeiKikan = MyBase.Columns("FromKazeiKikan")
            Me.columnToKazeiKikan = MyBase.Columns("ToKazeiKikan")
            Me.columnFromChukanShinkokuKikan = MyBase.Columns("FromChukanShinkokuKikan")
            Me.columnToChukanShinkokuKikan = MyBase.Columns("ToChukanShinkokuKikan")
            Me.columnKojoFusokuKanpuZeigaku = MyBase.Columns("KojoFusokuKanpuZeigaku")
            Me.columnSashihikiZeigaku = MyBase.Columns("SashihikiZeigaku")
            Me.columnChukanNofuZeigaku = MyBase.Columns("ChukanNofuZeigaku")
            Me.columnNofuZeigaku = MyBase.Columns("NofuZeigaku")
            Me.columnChukanNofuKanpuZeigaku = MyBase.Columns("ChukanNofuKanpuZeigaku")
            Me.columnKanpuJotoWarigaku = MyBase.Columns("KanpuJotoWarigaku")
            Me.columnChukanNofuJotoWarigaku = MyBase.Columns("ChukanNofuJotoWarigaku")
            Me.columnNofuJotoWarigaku = MyBase.Columns("NofuJotoWarigaku")
            Me.columnChukanNofuKanpuJotoWarigaku = MyBase.Columns("ChukanNofuKanpuJotoWarigaku")
            Me.columnShohizeiChihoShohizeiGokeiZeigaku = MyBase.Columns("ShohizeiChihoShohizeiGokeiZeigaku")
            Me.columnTokiKazeiUriagedaka = MyBase.Columns("TokiKazeiUriagedaka")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnShinkokushoKbn = New Global.System.Data.DataColumn("ShinkokushoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShinkokushoKbn)
            Me.columnFromKazeiKikan = New Global.System.Data.DataColumn("FromKazeiKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKazeiKikan)
            Me.columnToKazeiKikan = New Global.System.Data.DataColumn("ToKazeiKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKazeiKikan)
            Me.columnFromChukanShinkokuKikan = New Global.System.Data.DataColumn("FromChukanShinkokuKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromChukanShinkokuKikan)
            Me.columnToChukanShinkokuKikan = New Global.System.Data.DataColumn("ToChukanShinkokuKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToChukanShinkokuKikan)
            Me.columnKojoFusokuKanpuZeigaku = New Global.System.Data.DataColumn("KojoFusokuKanpuZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoFusokuKanpuZeigaku)
            Me.columnSashihikiZeigaku = New Global.System.Data.DataColumn("SashihikiZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiZeigaku)
            Me.columnChukanNofuZeigaku = New Global.System.Data.DataColumn("ChukanNofuZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChukanNofuZeigaku)
            Me.columnNofuZeigaku = New Global.System.Data.DataColumn("NofuZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuZeigaku)
            Me.columnChukanNofuKanpuZeigaku = New Global.System.Data.DataColumn("ChukanNofuKanpuZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChukanNofuKanpuZeigaku)
            Me.columnKanpuJotoWarigaku = New Global.System.Data.DataColumn("KanpuJotoWarigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanpuJotoWarigaku)
            Me.columnChukanNofuJotoWarigaku = New Global.System.Data.DataColumn("ChukanNofuJotoWarigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChukanNofuJotoWarigaku)
            Me.columnNofuJotoWarigaku = New Global.System.Data.DataColumn("NofuJotoWarigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuJotoWarigaku)
            Me.columnChukanNofuKanpuJotoWarigaku = New Global.System.Data.DataColumn("ChukanNofuKanpuJotoWarigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChukanNofuKanpuJotoWarigaku)
            Me.columnShohizeiChihoShohizeiGokeiZeigaku = New Global.System.Data.DataColumn("ShohizeiChihoShohizeiGokeiZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiChihoShohizeiGokeiZeigaku)
            Me.columnTokiKazeiUriagedaka = New Global.System.Data.DataColumn("TokiKazeiUriagedaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKazeiUriagedaka)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ShzShohizeigakuRow() As C_ShzShohizeigakuRow
            Return CType(Me.NewRow,C_ShzShohizeigakuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ShzShohizeigakuRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ShzShohizeigakuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ShzShohizeigakuRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ShzShohizeigakuRowChanged(Me, New C_ShzShohizeigakuRowChangeEvent(CType(e.Row,C_ShzShohizeigakuRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ShzShohizeigakuRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ShzShohizeigakuRowChanging(Me, New C_ShzShohizeigakuRowChangeEvent(CType(e.Row,C_ShzShohizeigakuRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ShzShohizeigakuRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ShzShohizeigakuRowDeleted(Me, New C_ShzShohizeigakuRowChangeEvent(CType(e.Row,C_ShzShohizeigakuRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ShzShohizeigakuRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ShzShohizeigakuRowDeleting(Me, New C_ShzShohizeigakuRowChangeEvent(CType(e.Row,C_ShzShohizeigakuRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ShzShohizeigakuRow(ByVal row As C_ShzShohizeigakuRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CShzShohizeigakuData = New CShzShohizeigakuData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "C_ShzShohizeigakuDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class C_ShzShohizeigakuRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ShzShohizeigaku As C_ShzShohizeigakuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ShzShohizeigaku = CType(Me.Table,C_ShzShohizeigakuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokushoKbn() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.ShinkokushoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokushoKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ShzShohizeigaku.ShinkokushoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'ShinkokushoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikan() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.FromKazeiKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableC_ShzShohizeigaku.FromKazeiKikanColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'FromKazeiKikan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikan() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.ToKazeiKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableC_ShzShohizeigaku.ToKazeiKikanColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'ToKazeiKikan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromChukanShinkokuKikan() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.FromChukanShinkokuKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.FromChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromChukanShinkokuKikan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableC_ShzShohizeigaku.FromChukanShinkokuKikanColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'FromChukanShinkokuKikan' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.FromChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToChukanShinkokuKikan() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.ToChukanShinkokuKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ToChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToChukanShinkokuKikan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableC_ShzShohizeigaku.ToChukanShinkokuKikanColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'ToChukanShinkokuKikan' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ToChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoFusokuKanpuZeigaku() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.KojoFusokuKanpuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.KojoFusokuKanpuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoFusokuKanpuZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ShzShohizeigaku.KojoFusokuKanpuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'KojoFusokuKanpuZeigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.KojoFusokuKanpuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiZeigaku() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.SashihikiZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.SashihikiZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ShzShohizeigaku.SashihikiZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'SashihikiZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.SashihikiZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanNofuZeigaku() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.ChukanNofuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ChukanNofuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanNofuZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ShzShohizeigaku.ChukanNofuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'ChukanNofuZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ChukanNofuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuZeigaku() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.NofuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.NofuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ShzShohizeigaku.NofuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'NofuZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.NofuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanNofuKanpuZeigaku() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.ChukanNofuKanpuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ChukanNofuKanpuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanNofuKanpuZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ShzShohizeigaku.ChukanNofuKanpuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'ChukanNofuKanpuZeigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ChukanNofuKanpuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanpuJotoWarigaku() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.KanpuJotoWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.KanpuJotoWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanpuJotoWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ShzShohizeigaku.KanpuJotoWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'KanpuJotoWarigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.KanpuJotoWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanNofuJotoWarigaku() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.ChukanNofuJotoWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ChukanNofuJotoWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanNofuJotoWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ShzShohizeigaku.ChukanNofuJotoWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'ChukanNofuJotoWarigaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ChukanNofuJotoWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJotoWarigaku() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.NofuJotoWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.NofuJotoWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJotoWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ShzShohizeigaku.NofuJotoWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'NofuJotoWarigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.NofuJotoWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanNofuKanpuJotoWarigaku() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.ChukanNofuKanpuJotoWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ChukanNofuKanpuJotoWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanNofuKanpuJotoWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ShzShohizeigaku.ChukanNofuKanpuJotoWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'ChukanNofuKanpuJotoWarigaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ChukanNofuKanpuJotoWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiChihoShohizeiGokeiZeigaku() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.ShohizeiChihoShohizeiGokeiZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ShohizeiChihoShohizeiGokeiZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiChihoShohizeiGokeiZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ShzShohizeigaku.ShohizeiChihoShohizeiGokeiZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'ShohizeiChihoShohizeiGokeiZeigaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.ShohizeiChihoShohizeiGokeiZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKazeiUriagedaka() As Object
            Get
                Return Me(Me.tableC_ShzShohizeigaku.TokiKazeiUriagedakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.TokiKazeiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKazeiUriagedaka() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ShzShohizeigaku.TokiKazeiUriagedakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ShzShohizeigaku' にある列 'TokiKazeiUriagedaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ShzShohizeigaku.TokiKazeiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShinkokushoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.ShinkokushoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShinkokushoKbnNull()
            Me(Me.tableC_ShzShohizeigaku.ShinkokushoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.FromKazeiKikanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKazeiKikanNull()
            Me(Me.tableC_ShzShohizeigaku.FromKazeiKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.ToKazeiKikanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKazeiKikanNull()
            Me(Me.tableC_ShzShohizeigaku.ToKazeiKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.FromChukanShinkokuKikanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromChukanShinkokuKikanNull()
            Me(Me.tableC_ShzShohizeigaku.FromChukanShinkokuKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.ToChukanShinkokuKikanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToChukanShinkokuKikanNull()
            Me(Me.tableC_ShzShohizeigaku.ToChukanShinkokuKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoFusokuKanpuZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.KojoFusokuKanpuZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoFusokuKanpuZeigakuNull()
            Me(Me.tableC_ShzShohizeigaku.KojoFusokuKanpuZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.SashihikiZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiZeigakuNull()
            Me(Me.tableC_ShzShohizeigaku.SashihikiZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChukanNofuZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.ChukanNofuZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChukanNofuZeigakuNull()
            Me(Me.tableC_ShzShohizeigaku.ChukanNofuZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofuZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.NofuZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofuZeigakuNull()
            Me(Me.tableC_ShzShohizeigaku.NofuZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChukanNofuKanpuZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.ChukanNofuKanpuZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChukanNofuKanpuZeigakuNull()
            Me(Me.tableC_ShzShohizeigaku.ChukanNofuKanpuZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKanpuJotoWarigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.KanpuJotoWarigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKanpuJotoWarigakuNull()
            Me(Me.tableC_ShzShohizeigaku.KanpuJotoWarigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChukanNofuJotoWarigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.ChukanNofuJotoWarigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChukanNofuJotoWarigakuNull()
            Me(Me.tableC_ShzShohizeigaku.ChukanNofuJotoWarigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofuJotoWarigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.NofuJotoWarigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofuJotoWarigakuNull()
            Me(Me.tableC_ShzShohizeigaku.NofuJotoWarigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChukanNofuKanpuJotoWarigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.ChukanNofuKanpuJotoWarigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChukanNofuKanpuJotoWarigakuNull()
            Me(Me.tableC_ShzShohizeigaku.ChukanNofuKanpuJotoWarigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeiChihoShohizeiGokeiZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.ShohizeiChihoShohizeiGokeiZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeiChihoShohizeiGokeiZeigakuNull()
            Me(Me.tableC_ShzShohizeigaku.ShohizeiChihoShohizeiGokeiZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKazeiUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ShzShohizeigaku.TokiKazeiUriagedakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKazeiUriagedakaNull()
            Me(Me.tableC_ShzShohizeigaku.TokiKazeiUriagedakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ShzShohizeigakuRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ShzShohizeigakuRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ShzShohizeigakuRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ShzShohizeigakuRow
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
