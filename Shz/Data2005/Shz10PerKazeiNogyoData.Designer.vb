Option Strict Off
Option Explicit On

'''<summary>
'''Shz10PerKazeiNogyoData のタイプ指定されたデータ セット。
'''</summary>
<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("Shz10PerKazeiNogyoData"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Shz10PerKazeiNogyoData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    ''' データ セットの定数を設定します。
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz10PerKazeiNogyoData"
    
    Private tableT_Shz10PerKazeiNogyo As T_Shz10PerKazeiNogyoDataTable
    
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
            If (Not (ds.Tables("T_Shz10PerKazeiNogyo")) Is Nothing) Then
                MyBase.Tables.Add(New T_Shz10PerKazeiNogyoDataTable(ds.Tables("T_Shz10PerKazeiNogyo")))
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
    Public ReadOnly Property T_Shz10PerKazeiNogyo() As T_Shz10PerKazeiNogyoDataTable
        Get
            Return Me.tableT_Shz10PerKazeiNogyo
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
        Dim cln As Shz10PerKazeiNogyoData = CType(MyBase.Clone,Shz10PerKazeiNogyoData)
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
            If (Not (ds.Tables("T_Shz10PerKazeiNogyo")) Is Nothing) Then
                MyBase.Tables.Add(New T_Shz10PerKazeiNogyoDataTable(ds.Tables("T_Shz10PerKazeiNogyo")))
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
        Me.tableT_Shz10PerKazeiNogyo = CType(MyBase.Tables("T_Shz10PerKazeiNogyo"),T_Shz10PerKazeiNogyoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Shz10PerKazeiNogyo) Is Nothing) Then
                Me.tableT_Shz10PerKazeiNogyo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = Shz10PerKazeiNogyoData.TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_Shz10PerKazeiNogyo = New T_Shz10PerKazeiNogyoDataTable()
        MyBase.Tables.Add(Me.tableT_Shz10PerKazeiNogyo)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_Shz10PerKazeiNogyo() As Boolean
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
        Dim ds As Shz10PerKazeiNogyoData = New Shz10PerKazeiNogyoData()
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
    '''共済農協　パー１０用　課税所得額一覧表 の型指定されたデータテーブルを表します。
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T_Shz10PerKazeiNogyoDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerKazeiNogyoRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2KajiA As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2KajiC As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2KajiD As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2KajiE As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2KajiF As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoA As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoB As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoC As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoD As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoE As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoF As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3F As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiMiseiC As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiMiseiD As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiMiseiE As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiMiseiF As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei5A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei6A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei7A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei13A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei13C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei13D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei13E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei13F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei14A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei14C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei14D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei14E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei14F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei15A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei15C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei15D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei15E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei15F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei16A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei16C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei16D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei16E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei16F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei18A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei18C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei18D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei18E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei18F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei19A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei19B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei20A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei20B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei23A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei23B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei26A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei26B As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiName27 As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27F As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiName28 As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28F As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiName29 As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31F As Global.System.Data.DataColumn
        
        Private columnNogyoKazei32A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei33A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei34A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei35A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei36A As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz10PerKazeiNogyo"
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
        Public ReadOnly Property NogyoKazei1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei1A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei1B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei1C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei1D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei1E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei1F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei2KajiAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2KajiA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei2KajiCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2KajiC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei2KajiDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2KajiD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei2KajiEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2KajiE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei2KajiFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2KajiF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei2JigyoAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2JigyoA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei2JigyoBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2JigyoB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei2JigyoCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2JigyoC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei2JigyoDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei2JigyoD
            End Get
        End Property
        
        '''<summary>
        '''T_Shz10PerKazeiNogyo 行が変更される前に発生します。
        '''</summary>
        Public Event T_Shz10PerKazeiNogyoRowChanging As T_Shz10PerKazeiNogyoRowChangeEventHandler
        
        '''<summary>
        '''T_Shz10PerKazeiNogyo 行が変更された後に発生します。
        '''</summary>
        Public Event T_Shz10PerKazeiNogyoRowChanged As T_Shz10PerKazeiNogyoRowChangeEventHandler
        
        '''<summary>
        '''T_Shz10PerKazeiNogyo 行が削除される前に発生します。
        '''</summary>
        Public Event T_Shz10PerKazeiNogyoRowDeleting As T_Shz10PerKazeiNogyoRowChangeEventHandler
        
        '''<summary>
        '''T_Shz10PerKazeiNogyo 行が削除された後に発生します。
        '''</summary>
        Public Event T_Shz10PerKazeiNogyoRowDeleted As T_Shz10PerKazeiNogyoRowChangeEventHandler
        
    End Class
    
End Class
