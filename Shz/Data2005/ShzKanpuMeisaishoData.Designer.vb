<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("ShzKanpuMeisaishoData"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ShzKanpuMeisaishoData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ShzKanpuMeisaishoData"
    
    Private tableT_ShzKanpuMeisaisho As T_ShzKanpuMeisaishoDataTable
    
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
            If (Not (ds.Tables("T_ShzKanpuMeisaisho")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzKanpuMeisaishoDataTable(ds.Tables("T_ShzKanpuMeisaisho")))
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
    Public ReadOnly Property T_ShzKanpuMeisaisho() As T_ShzKanpuMeisaishoDataTable
        Get
            Return Me.tableT_ShzKanpuMeisaisho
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
        Dim cln As ShzKanpuMeisaishoData = CType(MyBase.Clone,ShzKanpuMeisaishoData)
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
            If (Not (ds.Tables("T_ShzKanpuMeisaisho")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzKanpuMeisaishoDataTable(ds.Tables("T_ShzKanpuMeisaisho")))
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
        Me.tableT_ShzKanpuMeisaisho = CType(MyBase.Tables("T_ShzKanpuMeisaisho"),T_ShzKanpuMeisaishoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ShzKanpuMeisaisho) Is Nothing) Then
                Me.tableT_ShzKanpuMeisaisho.InitVars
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
        Me.tableT_ShzKanpuMeisaisho = New T_ShzKanpuMeisaishoDataTable()
        MyBase.Tables.Add(Me.tableT_ShzKanpuMeisaisho)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ShzKanpuMeisaisho() As Boolean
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
        Dim ds As ShzKanpuMeisaishoData = New ShzKanpuMeisaishoData()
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
    Public Class T_ShzKanpuMeisaishoDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzKanpuMeisaishoRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnRiyuMenzeiTorihikiKbn As Global.System.Data.DataColumn
        
        Private columnRiyuSetsubiToshiKbn As Global.System.Data.DataColumn
        
        Private columnRiyuSonotaKbn As Global.System.Data.DataColumn
        
        Private columnRiyuSonotaNaiyo As Global.System.Data.DataColumn
        
        Private columnKinyukikanName As Global.System.Data.DataColumn
        
        Private columnKinyukikanKbn As Global.System.Data.DataColumn
        
        Private columnHonshitenName As Global.System.Data.DataColumn
        
        Private columnHonshitenKbn As Global.System.Data.DataColumn
        
        Private columnYokinShurui As Global.System.Data.DataColumn
        
        Private columnKozaNumber As Global.System.Data.DataColumn
        
        Private columnTsukanGyoshaName As Global.System.Data.DataColumn
        
        Private columnTsukanGyoshaAddress As Global.System.Data.DataColumn
        
        Private columnShotokuName As Global.System.Data.DataColumn
        
        Private columnTokushujijo As Global.System.Data.DataColumn
        
        Private columnKazeiShisanZei As Global.System.Data.DataColumn
        
        Private columnKazeiShisanZeiKbn As Global.System.Data.DataColumn
        
        Private columnShiireZei As Global.System.Data.DataColumn
        
        Private columnShiireZeiKbn As Global.System.Data.DataColumn
        
        Private columnTanaShisanZei As Global.System.Data.DataColumn
        
        Private columnTanaShisanZeiKbn As Global.System.Data.DataColumn
        
        Private columnKoteiShisanZei As Global.System.Data.DataColumn
        
        Private columnKoteiShisanZeiKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzKanpuMeisaisho"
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
        Public ReadOnly Property RiyuMenzeiTorihikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiyuMenzeiTorihikiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiyuSetsubiToshiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiyuSetsubiToshiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiyuSonotaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiyuSonotaKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiyuSonotaNaiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiyuSonotaNaiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinyukikanNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinyukikanName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinyukikanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinyukikanKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HonshitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonshitenName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HonshitenKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonshitenKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokinShuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokinShurui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KozaNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukanGyoshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukanGyoshaName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukanGyoshaAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukanGyoshaAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShotokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokushujijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokushujijo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShisanZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShisanZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiShisanZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShisanZeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiireZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiireZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiireZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiireZeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanaShisanZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanaShisanZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanaShisanZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanaShisanZeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoteiShisanZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoteiShisanZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoteiShisanZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoteiShisanZeiKbn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzKanpuMeisaishoRow
            Get
                Return CType(Me.Rows(index),T_ShzKanpuMeisaishoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzKanpuMeisaishoRowChanging As T_ShzKanpuMeisaishoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzKanpuMeisaishoRowChanged As T_ShzKanpuMeisaishoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzKanpuMeisaishoRowDeleting As T_ShzKanpuMeisaishoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzKanpuMeisaishoRowDeleted As T_ShzKanpuMeisaishoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_ShzKanpuMeisaishoRow(ByVal row As T_ShzKanpuMeisaishoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ShzKanpuMeisaishoRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal RiyuMenzeiTorihikiKbn As Boolean,  _
                    ByVal RiyuSetsubiToshiKbn As Boolean,  _
                    ByVal RiyuSonotaKbn As Boolean,  _
                    ByVal RiyuSonotaNaiyo As String,  _
                    ByVal KinyukikanName As String,  _
                    ByVal KinyukikanKbn As String,  _
                    ByVal HonshitenName As String,  _
                    ByVal HonshitenKbn As String,  _
                    ByVal YokinShurui As String,  _
                    ByVal KozaNumber As String,  _
                    ByVal TsukanGyoshaName As String,  _
                    ByVal TsukanGyoshaAddress As String,  _
                    ByVal ShotokuName As String,  _
                    ByVal Tokushujijo As String,  _
                    ByVal KazeiShisanZei As String,  _
                    ByVal KazeiShisanZeiKbn As Boolean,  _
                    ByVal ShiireZei As String,  _
                    ByVal ShiireZeiKbn As Boolean,  _
                    ByVal TanaShisanZei As String,  _
                    ByVal TanaShisanZeiKbn As Boolean,  _
                    ByVal KoteiShisanZei As String,  _
                    ByVal KoteiShisanZeiKbn As Boolean,  _
                    ByVal RowVersion As Byte(),  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzKanpuMeisaishoRow
            Dim rowT_ShzKanpuMeisaishoRow As T_ShzKanpuMeisaishoRow = CType(Me.NewRow,T_ShzKanpuMeisaishoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, RiyuMenzeiTorihikiKbn, RiyuSetsubiToshiKbn, RiyuSonotaKbn, RiyuSonotaNaiyo, KinyukikanName, KinyukikanKbn, HonshitenName, HonshitenKbn, YokinShurui, KozaNumber, TsukanGyoshaName, TsukanGyoshaAddress, ShotokuName, Tokushujijo, KazeiShisanZei, KazeiShisanZeiKbn, ShiireZei, ShiireZeiKbn, TanaShisanZei, TanaShisanZeiKbn, KoteiShisanZei, KoteiShisanZeiKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzKanpuMeisaishoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzKanpuMeisaishoRow)
            Return rowT_ShzKanpuMeisaishoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzKanpuMeisaishoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzKanpuMeisaishoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzKanpuMeisaishoDataTable = CType(MyBase.Clone,T_ShzKanpuMeisaishoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzKanpuMeisaishoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnRiyuMenzeiTorihikiKbn = MyBase.Columns("RiyuMenzeiTorihikiKbn")
            Me.columnRiyuSetsubiToshiKbn = MyBase.Columns("RiyuSetsubiToshiKbn")
            Me.columnRiyuSonotaKbn = MyBase.Columns("RiyuSonotaKbn")
            Me.columnRiyuSonotaNaiyo = MyBase.Columns("RiyuSonotaNaiyo")
            Me.columnKinyukikanName = MyBase.Columns("KinyukikanName")
            Me.columnKinyukikanKbn = MyBase.Columns("KinyukikanKbn")
            Me.columnHonshitenName = MyBase.Columns("HonshitenName")
            Me.columnHonshitenKbn = MyBase.Columns("HonshitenKbn")
            Me.columnYokinShurui = MyBase.Columns("YokinShurui")
            Me.columnKozaNumber = MyBase.Columns("KozaNumber")
            Me.columnTsukanGyoshaName = MyBase.Columns("TsukanGyoshaName")
            Me.columnTsukanGyoshaAddress = MyBase.Columns("TsukanGyoshaAddress")
            Me.columnShotokuName = MyBase.Columns("ShotokuName")
            Me.columnTokushujijo = MyBase.Columns("Tokushujijo")
            Me.columnKazeiShisanZei = MyBase.Columns("KazeiShisanZei")
            Me.columnKazeiShisanZeiKbn = MyBase.Columns("KazeiShisanZeiKbn")
            Me.columnShiireZei = MyBase.Columns("ShiireZei")
            Me.columnShiireZeiKbn = MyBase.Columns("ShiireZeiKbn")
            Me.columnTanaShisanZei = MyBase.Columns("TanaShisanZei")
            Me.columnTanaShisanZeiKbn = MyBase.Columns("TanaShisanZeiKbn")
            Me.columnKoteiShisanZei = MyBase.Columns("KoteiShisanZei")
            Me.columnKoteiShisanZeiKbn = MyBase.Columns("KoteiShisanZeiKbn")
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
            Me.columnRiyuMenzeiTorihikiKbn = New Global.System.Data.DataColumn("RiyuMenzeiTorihikiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiyuMenzeiTorihikiKbn)
            Me.columnRiyuSetsubiToshiKbn = New Global.System.Data.DataColumn("RiyuSetsubiToshiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiyuSetsubiToshiKbn)
            Me.columnRiyuSonotaKbn = New Global.System.Data.DataColumn("RiyuSonotaKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiyuSonotaKbn)
            Me.columnRiyuSonotaNaiyo = New Global.System.Data.DataColumn("RiyuSonotaNaiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiyuSonotaNaiyo)
            Me.columnKinyukikanName = New Global.System.Data.DataColumn("KinyukikanName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinyukikanName)
            Me.columnKinyukikanKbn = New Global.System.Data.DataColumn("KinyukikanKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinyukikanKbn)
            Me.columnHonshitenName = New Global.System.Data.DataColumn("HonshitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonshitenName)
            Me.columnHonshitenKbn = New Global.System.Data.DataColumn("HonshitenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonshitenKbn)
            Me.columnYokinShurui = New Global.System.Data.DataColumn("YokinShurui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokinShurui)
            Me.columnKozaNumber = New Global.System.Data.DataColumn("KozaNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaNumber)
            Me.columnTsukanGyoshaName = New Global.System.Data.DataColumn("TsukanGyoshaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukanGyoshaName)
            Me.columnTsukanGyoshaAddress = New Global.System.Data.DataColumn("TsukanGyoshaAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukanGyoshaAddress)
            Me.columnShotokuName = New Global.System.Data.DataColumn("ShotokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuName)
            Me.columnTokushujijo = New Global.System.Data.DataColumn("Tokushujijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokushujijo)
            Me.columnKazeiShisanZei = New Global.System.Data.DataColumn("KazeiShisanZei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShisanZei)
            Me.columnKazeiShisanZeiKbn = New Global.System.Data.DataColumn("KazeiShisanZeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShisanZeiKbn)
            Me.columnShiireZei = New Global.System.Data.DataColumn("ShiireZei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireZei)
            Me.columnShiireZeiKbn = New Global.System.Data.DataColumn("ShiireZeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiireZeiKbn)
            Me.columnTanaShisanZei = New Global.System.Data.DataColumn("TanaShisanZei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanaShisanZei)
            Me.columnTanaShisanZeiKbn = New Global.System.Data.DataColumn("TanaShisanZeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanaShisanZeiKbn)
            Me.columnKoteiShisanZei = New Global.System.Data.DataColumn("KoteiShisanZei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoteiShisanZei)
            Me.columnKoteiShisanZeiKbn = New Global.System.Data.DataColumn("KoteiShisanZeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoteiShisanZeiKbn)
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
        Public Function NewT_ShzKanpuMeisaishoRow() As T_ShzKanpuMeisaishoRow
            Return CType(Me.NewRow,T_ShzKanpuMeisaishoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzKanpuMeisaishoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzKanpuMeisaishoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ShzKanpuMeisaishoRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ShzKanpuMeisaishoRowChanged(Me, New T_ShzKanpuMeisaishoRowChangeEvent(CType(e.Row,T_ShzKanpuMeisaishoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzKanpuMeisaishoRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ShzKanpuMeisaishoRowChanging(Me, New T_ShzKanpuMeisaishoRowChangeEvent(CType(e.Row,T_ShzKanpuMeisaishoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzKanpuMeisaishoRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzKanpuMeisaishoRowDeleted(Me, New T_ShzKanpuMeisaishoRowChangeEvent(CType(e.Row,T_ShzKanpuMeisaishoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzKanpuMeisaishoRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzKanpuMeisaishoRowDeleting(Me, New T_ShzKanpuMeisaishoRowChangeEvent(CType(e.Row,T_ShzKanpuMeisaishoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzKanpuMeisaishoRow(ByVal row As T_ShzKanpuMeisaishoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzKanpuMeisaishoData = New ShzKanpuMeisaishoData()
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
            attribute2.FixedValue = "T_ShzKanpuMeisaishoDataTable"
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
    Public Class T_ShzKanpuMeisaishoRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzKanpuMeisaisho As T_ShzKanpuMeisaishoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzKanpuMeisaisho = CType(Me.Table,T_ShzKanpuMeisaishoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzKanpuMeisaisho.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiyuMenzeiTorihikiKbn() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.RiyuMenzeiTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.RiyuMenzeiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RiyuMenzeiTorihikiKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKanpuMeisaisho.RiyuMenzeiTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'RiyuMenzeiTorihikiKbn' の値は DBNull" &
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.RiyuMenzeiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiyuSetsubiToshiKbn() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.RiyuSetsubiToshiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.RiyuSetsubiToshiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RiyuSetsubiToshiKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKanpuMeisaisho.RiyuSetsubiToshiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'RiyuSetsubiToshiKbn' の値は DBNull で" &
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.RiyuSetsubiToshiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiyuSonotaKbn() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.RiyuSonotaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.RiyuSonotaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RiyuSonotaKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKanpuMeisaisho.RiyuSonotaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'RiyuSonotaKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.RiyuSonotaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiyuSonotaNaiyo() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.RiyuSonotaNaiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.RiyuSonotaNaiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RiyuSonotaNaiyo() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.RiyuSonotaNaiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'RiyuSonotaNaiyo' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.RiyuSonotaNaiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKinyukikanName() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.KinyukikanNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.KinyukikanNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KinyukikanName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.KinyukikanNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'KinyukikanName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.KinyukikanNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKinyukikanKbn() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.KinyukikanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.KinyukikanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KinyukikanKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.KinyukikanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'KinyukikanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.KinyukikanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonshitenName() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.HonshitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.HonshitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HonshitenName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.HonshitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'HonshitenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.HonshitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonshitenKbn() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.HonshitenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.HonshitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HonshitenKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.HonshitenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'HonshitenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.HonshitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokinShurui() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.YokinShuruiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.YokinShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinShurui() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.YokinShuruiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'YokinShurui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.YokinShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKozaNumber() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.KozaNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.KozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaNumber() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.KozaNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'KozaNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.KozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukanGyoshaName() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.TsukanGyoshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.TsukanGyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukanGyoshaName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.TsukanGyoshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'TsukanGyoshaName' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.TsukanGyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukanGyoshaAddress() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.TsukanGyoshaAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.TsukanGyoshaAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukanGyoshaAddress() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.TsukanGyoshaAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'TsukanGyoshaAddress' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.TsukanGyoshaAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuName() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.ShotokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.ShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.ShotokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'ShotokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.ShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokushujijo() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.TokushujijoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.TokushujijoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tokushujijo() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.TokushujijoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'Tokushujijo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.TokushujijoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShisanZei() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.KazeiShisanZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.KazeiShisanZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShisanZei() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.KazeiShisanZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'KazeiShisanZei' の値は DBNull です。",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.KazeiShisanZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShisanZeiKbn() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.KazeiShisanZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.KazeiShisanZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShisanZeiKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKanpuMeisaisho.KazeiShisanZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'KazeiShisanZeiKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.KazeiShisanZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiireZei() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.ShiireZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.ShiireZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiireZei() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.ShiireZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'ShiireZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.ShiireZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiireZeiKbn() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.ShiireZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.ShiireZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiireZeiKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKanpuMeisaisho.ShiireZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'ShiireZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.ShiireZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanaShisanZei() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.TanaShisanZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.TanaShisanZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanaShisanZei() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.TanaShisanZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'TanaShisanZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.TanaShisanZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanaShisanZeiKbn() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.TanaShisanZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.TanaShisanZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanaShisanZeiKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKanpuMeisaisho.TanaShisanZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'TanaShisanZeiKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.TanaShisanZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoteiShisanZei() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.KoteiShisanZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.KoteiShisanZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoteiShisanZei() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.KoteiShisanZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'KoteiShisanZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.KoteiShisanZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoteiShisanZeiKbn() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.KoteiShisanZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.KoteiShisanZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoteiShisanZeiKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzKanpuMeisaisho.KoteiShisanZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'KoteiShisanZeiKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.KoteiShisanZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzKanpuMeisaisho.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzKanpuMeisaisho.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzKanpuMeisaisho.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzKanpuMeisaisho.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzKanpuMeisaisho' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzKanpuMeisaisho.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRiyuMenzeiTorihikiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.RiyuMenzeiTorihikiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRiyuMenzeiTorihikiKbnNull()
            Me(Me.tableT_ShzKanpuMeisaisho.RiyuMenzeiTorihikiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRiyuSetsubiToshiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.RiyuSetsubiToshiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRiyuSetsubiToshiKbnNull()
            Me(Me.tableT_ShzKanpuMeisaisho.RiyuSetsubiToshiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRiyuSonotaKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.RiyuSonotaKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRiyuSonotaKbnNull()
            Me(Me.tableT_ShzKanpuMeisaisho.RiyuSonotaKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRiyuSonotaNaiyoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.RiyuSonotaNaiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRiyuSonotaNaiyoNull()
            Me(Me.tableT_ShzKanpuMeisaisho.RiyuSonotaNaiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKinyukikanNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.KinyukikanNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKinyukikanNameNull()
            Me(Me.tableT_ShzKanpuMeisaisho.KinyukikanNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKinyukikanKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.KinyukikanKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKinyukikanKbnNull()
            Me(Me.tableT_ShzKanpuMeisaisho.KinyukikanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHonshitenNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.HonshitenNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHonshitenNameNull()
            Me(Me.tableT_ShzKanpuMeisaisho.HonshitenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHonshitenKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.HonshitenKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHonshitenKbnNull()
            Me(Me.tableT_ShzKanpuMeisaisho.HonshitenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokinShuruiNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.YokinShuruiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokinShuruiNull()
            Me(Me.tableT_ShzKanpuMeisaisho.YokinShuruiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKozaNumberNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.KozaNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKozaNumberNull()
            Me(Me.tableT_ShzKanpuMeisaisho.KozaNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukanGyoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.TsukanGyoshaNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukanGyoshaNameNull()
            Me(Me.tableT_ShzKanpuMeisaisho.TsukanGyoshaNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukanGyoshaAddressNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.TsukanGyoshaAddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukanGyoshaAddressNull()
            Me(Me.tableT_ShzKanpuMeisaisho.TsukanGyoshaAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShotokuNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.ShotokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShotokuNameNull()
            Me(Me.tableT_ShzKanpuMeisaisho.ShotokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokushujijoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.TokushujijoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokushujijoNull()
            Me(Me.tableT_ShzKanpuMeisaisho.TokushujijoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShisanZeiNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.KazeiShisanZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShisanZeiNull()
            Me(Me.tableT_ShzKanpuMeisaisho.KazeiShisanZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShisanZeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.KazeiShisanZeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiShisanZeiKbnNull()
            Me(Me.tableT_ShzKanpuMeisaisho.KazeiShisanZeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiireZeiNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.ShiireZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiireZeiNull()
            Me(Me.tableT_ShzKanpuMeisaisho.ShiireZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiireZeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.ShiireZeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiireZeiKbnNull()
            Me(Me.tableT_ShzKanpuMeisaisho.ShiireZeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanaShisanZeiNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.TanaShisanZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanaShisanZeiNull()
            Me(Me.tableT_ShzKanpuMeisaisho.TanaShisanZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanaShisanZeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.TanaShisanZeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanaShisanZeiKbnNull()
            Me(Me.tableT_ShzKanpuMeisaisho.TanaShisanZeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoteiShisanZeiNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.KoteiShisanZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoteiShisanZeiNull()
            Me(Me.tableT_ShzKanpuMeisaisho.KoteiShisanZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoteiShisanZeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.KoteiShisanZeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoteiShisanZeiKbnNull()
            Me(Me.tableT_ShzKanpuMeisaisho.KoteiShisanZeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableT_ShzKanpuMeisaisho.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzKanpuMeisaisho.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzKanpuMeisaisho.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ShzKanpuMeisaisho.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class T_ShzKanpuMeisaishoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzKanpuMeisaishoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As T_ShzKanpuMeisaishoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As T_ShzKanpuMeisaishoRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_ShzKanpuMeisaishoRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzKanpuMeisaishoRowChangeEvent)
End Class
