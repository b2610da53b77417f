'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ShzNofushoData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ShzNofushoData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ShzNofushoData"
    
    Private tableT_ShzNofusho As T_ShzNofushoDataTable
    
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
            If (Not (ds.Tables("T_ShzNofusho")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzNofushoDataTable(ds.Tables("T_ShzNofusho")))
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
    Public ReadOnly Property T_ShzNofusho() As T_ShzNofushoDataTable
        Get
            Return Me.tableT_ShzNofusho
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
        Dim cln As ShzNofushoData = CType(MyBase.Clone,ShzNofushoData)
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
            If (Not (ds.Tables("T_ShzNofusho")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzNofushoDataTable(ds.Tables("T_ShzNofusho")))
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
        Me.tableT_ShzNofusho = CType(MyBase.Tables("T_ShzNofusho"),T_ShzNofushoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ShzNofusho) Is Nothing) Then
                Me.tableT_ShzNofusho.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ShzNofushoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_ShzNofusho = New T_ShzNofushoDataTable()
        MyBase.Tables.Add(Me.tableT_ShzNofusho)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ShzNofusho() As Boolean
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
        Dim ds As ShzNofushoData = New ShzNofushoData()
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
    Public Delegate Sub T_ShzNofushoRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzNofushoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class T_ShzNofushoDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzNofushoRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnNofushoNumber As Global.System.Data.DataColumn
        
        Private columnNofushoNendoEra As Global.System.Data.DataColumn
        
        Private columnNofushoNendoEraKbn As Global.System.Data.DataColumn
        
        Private columnNofushoNendo As Global.System.Data.DataColumn
        
        Private columnNofushoNendoKbn As Global.System.Data.DataColumn
        
        Private columnNofushoZeimokuNumber As Global.System.Data.DataColumn
        
        Private columnNofushoZeimushoName As Global.System.Data.DataColumn
        
        Private columnNofushoZeimushoNameKbn As Global.System.Data.DataColumn
        
        Private columnNofushoZeimushoNumber As Global.System.Data.DataColumn
        
        Private columnNofushoZeimushoNumberKbn As Global.System.Data.DataColumn
        
        Private columnNofushoSeiriNumber As Global.System.Data.DataColumn
        
        Private columnNofushoSeiriNumberKbn As Global.System.Data.DataColumn
        
        Private columnNofushoZeimokuName As Global.System.Data.DataColumn
        
        Private columnNofushoHonzeiKingaku As Global.System.Data.DataColumn
        
        Private columnNofushoHonzeiKingakuKbn As Global.System.Data.DataColumn
        
        Private columnNofushoJukazeiKingaku As Global.System.Data.DataColumn
        
        Private columnNofushoKasanzeiGaitoKbn As Global.System.Data.DataColumn
        
        Private columnNofushoKasanzeiZeigaku As Global.System.Data.DataColumn
        
        Private columnNofushoRishigaku As Global.System.Data.DataColumn
        
        Private columnNofushoEntaigaku As Global.System.Data.DataColumn
        
        Private columnNofushoGokeigaku As Global.System.Data.DataColumn
        
        Private columnNofushoFromNoki As Global.System.Data.DataColumn
        
        Private columnNofushoToNoki As Global.System.Data.DataColumn
        
        Private columnNofushoShinkokuKbn As Global.System.Data.DataColumn
        
        Private columnNofushoTel As Global.System.Data.DataColumn
        
        Private columnNofushoTelKbn As Global.System.Data.DataColumn
        
        Private columnNofushoAddress As Global.System.Data.DataColumn
        
        Private columnNofushoAddressKbn As Global.System.Data.DataColumn
        
        Private columnNofushoName As Global.System.Data.DataColumn
        
        Private columnNofushoNameKbn As Global.System.Data.DataColumn
        
        Private columnNofushoFurigana As Global.System.Data.DataColumn
        
        Private columnNofushoFuriganaKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzNofusho"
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
        Public ReadOnly Property NofushoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoNendoEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoNendoEra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoNendoEraKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoNendoEraKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoNendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoNendo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoNendoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoNendoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoZeimokuNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoZeimokuNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoZeimushoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoZeimushoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoZeimushoNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoZeimushoNameKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoZeimushoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoZeimushoNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoZeimushoNumberKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoZeimushoNumberKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoSeiriNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoSeiriNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoSeiriNumberKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoSeiriNumberKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoZeimokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoZeimokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoHonzeiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoHonzeiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoHonzeiKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoHonzeiKingakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoJukazeiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoJukazeiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoKasanzeiGaitoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoKasanzeiGaitoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoKasanzeiZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoKasanzeiZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoRishigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoRishigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoEntaigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoEntaigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoGokeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoGokeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoFromNokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoFromNoki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoToNokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoToNoki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoShinkokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoShinkokuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoTelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoTelKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoAddressKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoAddressKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoNameKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoFurigana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofushoFuriganaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoFuriganaKbn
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As T_ShzNofushoRow
            Get
                Return CType(Me.Rows(index),T_ShzNofushoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzNofushoRowChanging As T_ShzNofushoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzNofushoRowChanged As T_ShzNofushoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzNofushoRowDeleting As T_ShzNofushoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzNofushoRowDeleted As T_ShzNofushoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_ShzNofushoRow(ByVal row As T_ShzNofushoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ShzNofushoRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal NofushoNumber As String,  _
                    ByVal NofushoNendoEra As Integer,  _
                    ByVal NofushoNendoEraKbn As Boolean,  _
                    ByVal NofushoNendo As String,  _
                    ByVal NofushoNendoKbn As Boolean,  _
                    ByVal NofushoZeimokuNumber As String,  _
                    ByVal NofushoZeimushoName As String,  _
                    ByVal NofushoZeimushoNameKbn As Boolean,  _
                    ByVal NofushoZeimushoNumber As String,  _
                    ByVal NofushoZeimushoNumberKbn As Boolean,  _
                    ByVal NofushoSeiriNumber As String,  _
                    ByVal NofushoSeiriNumberKbn As Boolean,  _
                    ByVal NofushoZeimokuName As String,  _
                    ByVal NofushoHonzeiKingaku As Decimal,  _
                    ByVal NofushoHonzeiKingakuKbn As Boolean,  _
                    ByVal NofushoJukazeiKingaku As Decimal,  _
                    ByVal NofushoKasanzeiGaitoKbn As String,  _
                    ByVal NofushoKasanzeiZeigaku As Decimal,  _
                    ByVal NofushoRishigaku As Decimal,  _
                    ByVal NofushoEntaigaku As Decimal,  _
                    ByVal NofushoGokeigaku As Decimal,  _
                    ByVal NofushoFromNoki As Date,  _
                    ByVal NofushoToNoki As Date,  _
                    ByVal NofushoShinkokuKbn As String,  _
                    ByVal NofushoTel As String,  _
                    ByVal NofushoTelKbn As Boolean,  _
                    ByVal NofushoAddress As String,  _
                    ByVal NofushoAddressKbn As Boolean,  _
                    ByVal NofushoName As String,  _
                    ByVal NofushoNameKbn As Boolean,  _
                    ByVal NofushoFurigana As String,  _
                    ByVal NofushoFuriganaKbn As Boolean,  _
                    ByVal RowVersion As Byte(),  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzNofushoRow
            Dim rowT_ShzNofushoRow As T_ShzNofushoRow = CType(Me.NewRow,T_ShzNofushoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, NofushoNumber, NofushoNendoEra, NofushoNendoEraKbn, NofushoNendo, NofushoNendoKbn, NofushoZeimokuNumber, NofushoZeimushoName, NofushoZeimushoNameKbn, NofushoZeimushoNumber, NofushoZeimushoNumberKbn, NofushoSeiriNumber, NofushoSeiriNumberKbn, NofushoZeimokuName, NofushoHonzeiKingaku, NofushoHonzeiKingakuKbn, NofushoJukazeiKingaku, NofushoKasanzeiGaitoKbn, NofushoKasanzeiZeigaku, NofushoRishigaku, NofushoEntaigaku, NofushoGokeigaku, NofushoFromNoki, NofushoToNoki, NofushoShinkokuKbn, NofushoTel, NofushoTelKbn, NofushoAddress, NofushoAddressKbn, NofushoName, NofushoNameKbn, NofushoFurigana, NofushoFuriganaKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzNofushoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzNofushoRow)
            Return rowT_ShzNofushoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzNofushoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzNofushoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzNofushoDataTable = CType(MyBase.Clone,T_ShzNofushoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzNofushoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnNofushoNumber = MyBase.Columns("NofushoNumber")
            Me.columnNofushoNendoEra = MyBase.Columns("NofushoNendoEra")
            Me.columnNofushoNendoEraKbn = MyBase.Columns("NofushoNendoEraKbn")
            Me.columnNofushoNendo = MyBase.Columns("NofushoNendo")
            Me.columnNofushoNendoKbn = MyBase.Columns("NofushoNendoKbn")
            Me.columnNofushoZeimokuNumber = MyBase.Columns("NofushoZeimokuNumber")
            Me.columnNofushoZeimushoName = MyBase.Columns("NofushoZeimushoName")
            Me.columnNofushoZeimushoNameKbn = MyBase.Columns("NofushoZeimushoNameKbn")
            Me.columnNofushoZeimushoNumber = MyBase.Columns("NofushoZeimushoNumber")
            Me.columnNofushoZeimushoNumberKbn = MyBase.Columns("NofushoZeimushoNumberKbn")
            Me.columnNofushoSeiriNumber = MyBase.Columns("NofushoSeiriNumber")
            Me.columnNofushoSeiriNumberKbn = MyBase.Columns("NofushoSeiriNumberKbn")
            Me.columnNofushoZeimokuName = MyBase.Columns("NofushoZeimokuName")
            Me.columnNofushoHonzeiKingaku = MyBase.Columns("NofushoHonzeiKingaku")
            Me.columnNofushoHonzeiKingakuKbn = MyBase.Columns("NofushoHonzeiKingakuKbn")
            Me.columnNofushoJukazeiKingaku = MyBase.Columns("NofushoJukazeiKingaku")
            Me.columnNofushoKasanzeiGaitoKbn = MyBase.Columns("NofushoKasanzeiGaitoKbn")
            Me.columnNofushoKasanzeiZeigaku = MyBase.Columns("NofushoKasanzeiZeigaku")
            Me.columnNofushoRishigaku = MyBase.Columns("NofushoRishigaku")
            Me.columnNofushoEntaigaku = MyBase.Columns("NofushoEntaigaku")
            Me.columnNofushoGokeigaku = MyBase.Columns("NofushoGokeigaku")
            Me.columnNofushoFromNoki = MyBase.Columns("NofushoFromNoki")
            Me.columnNofushoToNoki = MyBase.Columns("NofushoToNoki")
            Me.columnNofushoShinkokuKbn = MyBase.Columns("NofushoShinkokuKbn")
            Me.columnNofushoTel = MyBase.Columns("NofushoTel")
            Me.columnNofushoTelKbn = MyBase.Columns("NofushoTelKbn")
            Me.columnNofushoAddress = MyBase.Columns("NofushoAddress")
            Me.columnNofushoAddressKbn = MyBase.Columns("NofushoAddressKbn")
            Me.columnNofushoName = MyBase.Columns("NofushoName")
            Me.columnNofushoNameKbn = MyBase.Columns("NofushoNameKbn")
            Me.columnNofushoFurigana = MyBase.Columns("NofushoFurigana")
            Me.columnNofushoFuriganaKbn = MyBase.Columns("NofushoFuriganaKbn")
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
            Me.columnNofushoNumber = New Global.System.Data.DataColumn("NofushoNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoNumber)
            Me.columnNofushoNendoEra = New Global.System.Data.DataColumn("NofushoNendoEra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoNendoEra)
            Me.columnNofushoNendoEraKbn = New Global.System.Data.DataColumn("NofushoNendoEraKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoNendoEraKbn)
            Me.columnNofushoNendo = New Global.System.Data.DataColumn("NofushoNendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoNendo)
            Me.columnNofushoNendoKbn = New Global.System.Data.DataColumn("NofushoNendoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoNendoKbn)
            Me.columnNofushoZeimokuNumber = New Global.System.Data.DataColumn("NofushoZeimokuNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoZeimokuNumber)
            Me.columnNofushoZeimushoName = New Global.System.Data.DataColumn("NofushoZeimushoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoZeimushoName)
            Me.columnNofushoZeimushoNameKbn = New Global.System.Data.DataColumn("NofushoZeimushoNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoZeimushoNameKbn)
            Me.columnNofushoZeimushoNumber = New Global.System.Data.DataColumn("NofushoZeimushoNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoZeimushoNumber)
            Me.columnNofushoZeimushoNumberKbn = New Global.System.Data.DataColumn("NofushoZeimushoNumberKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoZeimushoNumberKbn)
            Me.columnNofushoSeiriNumber = New Global.System.Data.DataColumn("NofushoSeiriNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoSeiriNumber)
            Me.columnNofushoSeiriNumberKbn = New Global.System.Data.DataColumn("NofushoSeiriNumberKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoSeiriNumberKbn)
            Me.columnNofushoZeimokuName = New Global.System.Data.DataColumn("NofushoZeimokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoZeimokuName)
            Me.columnNofushoHonzeiKingaku = New Global.System.Data.DataColumn("NofushoHonzeiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoHonzeiKingaku)
            Me.columnNofushoHonzeiKingakuKbn = New Global.System.Data.DataColumn("NofushoHonzeiKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoHonzeiKingakuKbn)
            Me.columnNofushoJukazeiKingaku = New Global.System.Data.DataColumn("NofushoJukazeiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoJukazeiKingaku)
            Me.columnNofushoKasanzeiGaitoKbn = New Global.System.Data.DataColumn("NofushoKasanzeiGaitoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoKasanzeiGaitoKbn)
            Me.columnNofushoKasanzeiZeigaku = New Global.System.Data.DataColumn("NofushoKasanzeiZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoKasanzeiZeigaku)
            Me.columnNofushoRishigaku = New Global.System.Data.DataColumn("NofushoRishigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoRishigaku)
            Me.columnNofushoEntaigaku = New Global.System.Data.DataColumn("NofushoEntaigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoEntaigaku)
            Me.columnNofushoGokeigaku = New Global.System.Data.DataColumn("NofushoGokeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoGokeigaku)
            Me.columnNofushoFromNoki = New Global.System.Data.DataColumn("NofushoFromNoki", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoFromNoki)
            Me.columnNofushoToNoki = New Global.System.Data.DataColumn("NofushoToNoki", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoToNoki)
            Me.columnNofushoShinkokuKbn = New Global.System.Data.DataColumn("NofushoShinkokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoShinkokuKbn)
            Me.columnNofushoTel = New Global.System.Data.DataColumn("NofushoTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoTel)
            Me.columnNofushoTelKbn = New Global.System.Data.DataColumn("NofushoTelKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoTelKbn)
            Me.columnNofushoAddress = New Global.System.Data.DataColumn("NofushoAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoAddress)
            Me.columnNofushoAddressKbn = New Global.System.Data.DataColumn("NofushoAddressKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoAddressKbn)
            Me.columnNofushoName = New Global.System.Data.DataColumn("NofushoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoName)
            Me.columnNofushoNameKbn = New Global.System.Data.DataColumn("NofushoNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoNameKbn)
            Me.columnNofushoFurigana = New Global.System.Data.DataColumn("NofushoFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoFurigana)
            Me.columnNofushoFuriganaKbn = New Global.System.Data.DataColumn("NofushoFuriganaKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofushoFuriganaKbn)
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
        Public Function NewT_ShzNofushoRow() As T_ShzNofushoRow
            Return CType(Me.NewRow,T_ShzNofushoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzNofushoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzNofushoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_ShzNofushoRowChanged(Me, New T_ShzNofushoRowChangeEvent(CType(e.Row,T_ShzNofushoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_ShzNofushoRowChanging(Me, New T_ShzNofushoRowChangeEvent(CType(e.Row,T_ShzNofushoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_ShzNofushoRowDeleted(Me, New T_ShzNofushoRowChangeEvent(CType(e.Row,T_ShzNofushoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_ShzNofushoRowDeleting(Me, New T_ShzNofushoRowChangeEvent(CType(e.Row,T_ShzNofushoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzNofushoRow(ByVal row As T_ShzNofushoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzNofushoData = New ShzNofushoData()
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
            attribute2.FixedValue = "T_ShzNofushoDataTable"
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
    Public Class T_ShzNofushoRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzNofusho As T_ShzNofushoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzNofusho = CType(Me.Table,T_ShzNofushoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNofusho.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzNofusho.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzNofusho.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoNumber() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNofusho.NofushoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoNendoEra() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoNendoEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoNendoEra() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzNofusho.NofushoNendoEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoNendoEra' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoNendoEraKbn() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoNendoEraKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoNendoEraKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoNendoEraKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzNofusho.NofushoNendoEraKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoNendoEraKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoNendoEraKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoNendo() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoNendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoNendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNofusho.NofushoNendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoNendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoNendoKbn() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoNendoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoNendoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoNendoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzNofusho.NofushoNendoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoNendoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoNendoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoZeimokuNumber() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoZeimokuNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoZeimokuNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoZeimokuNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNofusho.NofushoZeimokuNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoZeimokuNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoZeimokuNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoZeimushoName() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoZeimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoZeimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoZeimushoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNofusho.NofushoZeimushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoZeimushoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoZeimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoZeimushoNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoZeimushoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoZeimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoZeimushoNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzNofusho.NofushoZeimushoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoZeimushoNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoZeimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoZeimushoNumber() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoZeimushoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoZeimushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoZeimushoNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNofusho.NofushoZeimushoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoZeimushoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoZeimushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoZeimushoNumberKbn() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoZeimushoNumberKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoZeimushoNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoZeimushoNumberKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzNofusho.NofushoZeimushoNumberKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoZeimushoNumberKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoZeimushoNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoSeiriNumber() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoSeiriNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoSeiriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoSeiriNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNofusho.NofushoSeiriNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoSeiriNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoSeiriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoSeiriNumberKbn() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoSeiriNumberKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoSeiriNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoSeiriNumberKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzNofusho.NofushoSeiriNumberKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoSeiriNumberKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoSeiriNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoZeimokuName() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoZeimokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoZeimokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoZeimokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNofusho.NofushoZeimokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoZeimokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoZeimokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoHonzeiKingaku() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoHonzeiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoHonzeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoHonzeiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNofusho.NofushoHonzeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoHonzeiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoHonzeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoHonzeiKingakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoHonzeiKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoHonzeiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoHonzeiKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzNofusho.NofushoHonzeiKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoHonzeiKingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoHonzeiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoJukazeiKingaku() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoJukazeiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoJukazeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoJukazeiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNofusho.NofushoJukazeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoJukazeiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoJukazeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoKasanzeiGaitoKbn() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoKasanzeiGaitoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoKasanzeiGaitoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoKasanzeiGaitoKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNofusho.NofushoKasanzeiGaitoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoKasanzeiGaitoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoKasanzeiGaitoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoKasanzeiZeigaku() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoKasanzeiZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoKasanzeiZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoKasanzeiZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNofusho.NofushoKasanzeiZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoKasanzeiZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoKasanzeiZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoRishigaku() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoRishigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoRishigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoRishigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNofusho.NofushoRishigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoRishigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoRishigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoEntaigaku() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoEntaigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoEntaigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoEntaigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNofusho.NofushoEntaigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoEntaigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoEntaigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoGokeigaku() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoGokeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoGokeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoGokeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNofusho.NofushoGokeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoGokeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoGokeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoFromNoki() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoFromNokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoFromNokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoFromNoki() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzNofusho.NofushoFromNokiColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoFromNoki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoFromNokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoToNoki() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoToNokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoToNokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoToNoki() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzNofusho.NofushoToNokiColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoToNoki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoToNokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoShinkokuKbn() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoShinkokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoShinkokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoShinkokuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNofusho.NofushoShinkokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoShinkokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoShinkokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoTel() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoTelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoTelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoTel() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNofusho.NofushoTelColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoTel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoTelColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoTelKbn() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoTelKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzNofusho.NofushoTelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoTelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoAddress() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoAddress() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNofusho.NofushoAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoAddressKbn() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoAddressKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzNofusho.NofushoAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoAddressKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoName() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNofusho.NofushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzNofusho.NofushoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoFurigana() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoFurigana() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNofusho.NofushoFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.NofushoFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoFuriganaKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzNofusho.NofushoFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'NofushoFuriganaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.NofushoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzNofusho.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNofusho.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzNofusho.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNofusho.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzNofusho.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzNofusho' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNofusho.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoNumberNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoNumberNull()
            Me(Me.tableT_ShzNofusho.NofushoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoNendoEraNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoNendoEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoNendoEraNull()
            Me(Me.tableT_ShzNofusho.NofushoNendoEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoNendoEraKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoNendoEraKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoNendoEraKbnNull()
            Me(Me.tableT_ShzNofusho.NofushoNendoEraKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoNendoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoNendoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoNendoNull()
            Me(Me.tableT_ShzNofusho.NofushoNendoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoNendoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoNendoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoNendoKbnNull()
            Me(Me.tableT_ShzNofusho.NofushoNendoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoZeimokuNumberNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoZeimokuNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoZeimokuNumberNull()
            Me(Me.tableT_ShzNofusho.NofushoZeimokuNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoZeimushoNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoZeimushoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoZeimushoNameNull()
            Me(Me.tableT_ShzNofusho.NofushoZeimushoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoZeimushoNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoZeimushoNameKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoZeimushoNameKbnNull()
            Me(Me.tableT_ShzNofusho.NofushoZeimushoNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoZeimushoNumberNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoZeimushoNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoZeimushoNumberNull()
            Me(Me.tableT_ShzNofusho.NofushoZeimushoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoZeimushoNumberKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoZeimushoNumberKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoZeimushoNumberKbnNull()
            Me(Me.tableT_ShzNofusho.NofushoZeimushoNumberKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoSeiriNumberNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoSeiriNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoSeiriNumberNull()
            Me(Me.tableT_ShzNofusho.NofushoSeiriNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoSeiriNumberKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoSeiriNumberKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoSeiriNumberKbnNull()
            Me(Me.tableT_ShzNofusho.NofushoSeiriNumberKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoZeimokuNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoZeimokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoZeimokuNameNull()
            Me(Me.tableT_ShzNofusho.NofushoZeimokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoHonzeiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoHonzeiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoHonzeiKingakuNull()
            Me(Me.tableT_ShzNofusho.NofushoHonzeiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoHonzeiKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoHonzeiKingakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoHonzeiKingakuKbnNull()
            Me(Me.tableT_ShzNofusho.NofushoHonzeiKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoJukazeiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoJukazeiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoJukazeiKingakuNull()
            Me(Me.tableT_ShzNofusho.NofushoJukazeiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoKasanzeiGaitoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoKasanzeiGaitoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoKasanzeiGaitoKbnNull()
            Me(Me.tableT_ShzNofusho.NofushoKasanzeiGaitoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoKasanzeiZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoKasanzeiZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoKasanzeiZeigakuNull()
            Me(Me.tableT_ShzNofusho.NofushoKasanzeiZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoRishigakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoRishigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoRishigakuNull()
            Me(Me.tableT_ShzNofusho.NofushoRishigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoEntaigakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoEntaigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoEntaigakuNull()
            Me(Me.tableT_ShzNofusho.NofushoEntaigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoGokeigakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoGokeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoGokeigakuNull()
            Me(Me.tableT_ShzNofusho.NofushoGokeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoFromNokiNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoFromNokiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoFromNokiNull()
            Me(Me.tableT_ShzNofusho.NofushoFromNokiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoToNokiNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoToNokiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoToNokiNull()
            Me(Me.tableT_ShzNofusho.NofushoToNokiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoShinkokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoShinkokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoShinkokuKbnNull()
            Me(Me.tableT_ShzNofusho.NofushoShinkokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoTelNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoTelColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoTelNull()
            Me(Me.tableT_ShzNofusho.NofushoTelColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoTelKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoTelKbnNull()
            Me(Me.tableT_ShzNofusho.NofushoTelKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoAddressNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoAddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoAddressNull()
            Me(Me.tableT_ShzNofusho.NofushoAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoAddressKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoAddressKbnNull()
            Me(Me.tableT_ShzNofusho.NofushoAddressKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoNameNull()
            Me(Me.tableT_ShzNofusho.NofushoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoNameKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoNameKbnNull()
            Me(Me.tableT_ShzNofusho.NofushoNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoFuriganaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoFuriganaNull()
            Me(Me.tableT_ShzNofusho.NofushoFuriganaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofushoFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.NofushoFuriganaKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofushoFuriganaKbnNull()
            Me(Me.tableT_ShzNofusho.NofushoFuriganaKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableT_ShzNofusho.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzNofusho.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNofusho.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ShzNofusho.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class T_ShzNofushoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzNofushoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As T_ShzNofushoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As T_ShzNofushoRow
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
