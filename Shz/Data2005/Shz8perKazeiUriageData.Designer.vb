Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Shz8perKazeiUriageData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Shz8perKazeiUriageData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "Shz8perKazeiUriageData"
    
    Private tableT_Shz8perKazeiUriage As T_Shz8perKazeiUriageDataTable
    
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
            If (Not (ds.Tables("T_Shz8perKazeiUriage")) Is Nothing) Then
                MyBase.Tables.Add(New T_Shz8perKazeiUriageDataTable(ds.Tables("T_Shz8perKazeiUriage")))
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
    Public ReadOnly Property T_Shz8perKazeiUriage() As T_Shz8perKazeiUriageDataTable
        Get
            Return Me.tableT_Shz8perKazeiUriage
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
        Dim cln As Shz8perKazeiUriageData = CType(MyBase.Clone,Shz8perKazeiUriageData)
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
            If (Not (ds.Tables("T_Shz8perKazeiUriage")) Is Nothing) Then
                MyBase.Tables.Add(New T_Shz8perKazeiUriageDataTable(ds.Tables("T_Shz8perKazeiUriage")))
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
        Me.tableT_Shz8perKazeiUriage = CType(MyBase.Tables("T_Shz8perKazeiUriage"),T_Shz8perKazeiUriageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Shz8perKazeiUriage) Is Nothing) Then
                Me.tableT_Shz8perKazeiUriage.InitVars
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
        Me.tableT_Shz8perKazeiUriage = New T_Shz8perKazeiUriageDataTable()
        MyBase.Tables.Add(Me.tableT_Shz8perKazeiUriage)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_Shz8perKazeiUriage() As Boolean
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
        Dim ds As Shz8perKazeiUriageData = New Shz8perKazeiUriageData()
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
    Public Delegate Sub T_Shz8perKazeiUriageRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz8perKazeiUriageRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T_Shz8perKazeiUriageDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz8perKazeiUriageRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKazeiUriageZeiTekiyoKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku1Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku2Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3B As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3BKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3C As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku3CKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku4 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku4Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku5 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku5Kbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku6 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku6B As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku6BKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku6C As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku6CKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriageShotokuName As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku7 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku8 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku9 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku9B As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku9C As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku10 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku11 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku12 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku12B As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku12C As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku13 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku13B As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku13C As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKariuke14 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageZeikomi14 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku14 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKariuke15 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageZeikomi15 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku15 As Global.System.Data.DataColumn
        
        Private columnKazeiUriageKingaku16 As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz8perKazeiUriage"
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
        Public ReadOnly Property KazeiUriageZeiTekiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageZeiTekiyoKbn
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
        Public ReadOnly Property KazeiUriageKingaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku1Kbn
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
        Public ReadOnly Property KazeiUriageKingaku2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku2Kbn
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
        Public ReadOnly Property KazeiUriageKingaku3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku3BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3BKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku3CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku3CKbn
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
        Public ReadOnly Property KazeiUriageKingaku4KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku4Kbn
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
        Public ReadOnly Property KazeiUriageKingaku5KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku5Kbn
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
        Public ReadOnly Property KazeiUriageKingaku6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku6B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku6BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku6BKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku6CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku6C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku6CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku6CKbn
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
        Public ReadOnly Property KazeiUriageKingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku7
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
        Public ReadOnly Property KazeiUriageKingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku9B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku9C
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
        Public ReadOnly Property KazeiUriageKingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku11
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
        Public ReadOnly Property KazeiUriageKingaku12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku12B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku12C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku13B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku13C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKariuke14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKariuke14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageZeikomi14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageZeikomi14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKariuke15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKariuke15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageZeikomi15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageZeikomi15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageKingaku16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageKingaku16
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz8perKazeiUriageRow
            Get
                Return CType(Me.Rows(index),T_Shz8perKazeiUriageRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perKazeiUriageRowChanging As T_Shz8perKazeiUriageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perKazeiUriageRowChanged As T_Shz8perKazeiUriageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perKazeiUriageRowDeleting As T_Shz8perKazeiUriageRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perKazeiUriageRowDeleted As T_Shz8perKazeiUriageRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_Shz8perKazeiUriageRow(ByVal row As T_Shz8perKazeiUriageRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_Shz8perKazeiUriageRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KazeiUriageZeiTekiyoKbn As String,  _
                    ByVal KazeiUriageKingaku1 As Decimal,  _
                    ByVal KazeiUriageKingaku1Kbn As Boolean,  _
                    ByVal KazeiUriageKingaku2 As Decimal,  _
                    ByVal KazeiUriageKingaku2Kbn As Boolean,  _
                    ByVal KazeiUriageKingaku3 As Decimal,  _
                    ByVal KazeiUriageKingaku3B As Decimal,  _
                    ByVal KazeiUriageKingaku3BKbn As Boolean,  _
                    ByVal KazeiUriageKingaku3C As Decimal,  _
                    ByVal KazeiUriageKingaku3CKbn As Boolean,  _
                    ByVal KazeiUriageKingaku4 As Decimal,  _
                    ByVal KazeiUriageKingaku4Kbn As Boolean,  _
                    ByVal KazeiUriageKingaku5 As Decimal,  _
                    ByVal KazeiUriageKingaku5Kbn As Boolean,  _
                    ByVal KazeiUriageKingaku6 As Decimal,  _
                    ByVal KazeiUriageKingaku6B As Decimal,  _
                    ByVal KazeiUriageKingaku6BKbn As Boolean,  _
                    ByVal KazeiUriageKingaku6C As Decimal,  _
                    ByVal KazeiUriageKingaku6CKbn As Boolean,  _
                    ByVal KazeiUriageShotokuName As String,  _
                    ByVal KazeiUriageKingaku7 As Decimal,  _
                    ByVal KazeiUriageKingaku8 As Decimal,  _
                    ByVal KazeiUriageKingaku9 As Decimal,  _
                    ByVal KazeiUriageKingaku9B As Decimal,  _
                    ByVal KazeiUriageKingaku9C As Decimal,  _
                    ByVal KazeiUriageKingaku10 As Decimal,  _
                    ByVal KazeiUriageKingaku11 As Decimal,  _
                    ByVal KazeiUriageKingaku12 As Decimal,  _
                    ByVal KazeiUriageKingaku12B As Decimal,  _
                    ByVal KazeiUriageKingaku12C As Decimal,  _
                    ByVal KazeiUriageKingaku13 As Decimal,  _
                    ByVal KazeiUriageKingaku13B As Decimal,  _
                    ByVal KazeiUriageKingaku13C As Decimal,  _
                    ByVal KazeiUriageKariuke14 As Decimal,  _
                    ByVal KazeiUriageZeikomi14 As Decimal,  _
                    ByVal KazeiUriageKingaku14 As Decimal,  _
                    ByVal KazeiUriageKariuke15 As Decimal,  _
                    ByVal KazeiUriageZeikomi15 As Decimal,  _
                    ByVal KazeiUriageKingaku15 As Decimal,  _
                    ByVal KazeiUriageKingaku16 As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_Shz8perKazeiUriageRow
            Dim rowT_Shz8perKazeiUriageRow As T_Shz8perKazeiUriageRow = CType(Me.NewRow,T_Shz8perKazeiUriageRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KazeiUriageZeiTekiyoKbn, KazeiUriageKingaku1, KazeiUriageKingaku1Kbn, KazeiUriageKingaku2, KazeiUriageKingaku2Kbn, KazeiUriageKingaku3, KazeiUriageKingaku3B, KazeiUriageKingaku3BKbn, KazeiUriageKingaku3C, KazeiUriageKingaku3CKbn, KazeiUriageKingaku4, KazeiUriageKingaku4Kbn, KazeiUriageKingaku5, KazeiUriageKingaku5Kbn, KazeiUriageKingaku6, KazeiUriageKingaku6B, KazeiUriageKingaku6BKbn, KazeiUriageKingaku6C, KazeiUriageKingaku6CKbn, KazeiUriageShotokuName, KazeiUriageKingaku7, KazeiUriageKingaku8, KazeiUriageKingaku9, KazeiUriageKingaku9B, KazeiUriageKingaku9C, KazeiUriageKingaku10, KazeiUriageKingaku11, KazeiUriageKingaku12, KazeiUriageKingaku12B, KazeiUriageKingaku12C, KazeiUriageKingaku13, KazeiUriageKingaku13B, KazeiUriageKingaku13C, KazeiUriageKariuke14, KazeiUriageZeikomi14, KazeiUriageKingaku14, KazeiUriageKariuke15, KazeiUriageZeikomi15, KazeiUriageKingaku15, KazeiUriageKingaku16, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_Shz8perKazeiUriageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_Shz8perKazeiUriageRow)
            Return rowT_Shz8perKazeiUriageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_Shz8perKazeiUriageRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_Shz8perKazeiUriageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz8perKazeiUriageDataTable = CType(MyBase.Clone,T_Shz8perKazeiUriageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz8perKazeiUriageDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKazeiUriageZeiTekiyoKbn = MyBase.Columns("KazeiUriageZeiTekiyoKbn")
            Me.columnKazeiUriageKingaku1 = MyBase.Columns("KazeiUriageKingaku1")
            Me.columnKazeiUriageKingaku1Kbn = MyBase.Columns("KazeiUriageKingaku1Kbn")
            Me.columnKazeiUriageKingaku2 = MyBase.Columns("KazeiUriageKingaku2")
            Me.columnKazeiUriageKingaku2Kbn = MyBase.Columns("KazeiUriageKingaku2Kbn")
            Me.columnKazeiUriageKingaku3 = MyBase.Columns("KazeiUriageKingaku3")
            Me.columnKazeiUriageKingaku3B = MyBase.Columns("KazeiUriageKingaku3B")
            Me.columnKazeiUriageKingaku3BKbn = MyBase.Columns("KazeiUriageKingaku3BKbn")
            Me.columnKazeiUriageKingaku3C = MyBase.Columns("KazeiUriageKingaku3C")
            Me.columnKazeiUriageKingaku3CKbn = MyBase.Columns("KazeiUriageKingaku3CKbn")
            Me.columnKazeiUriageKingaku4 = MyBase.Columns("KazeiUriageKingaku4")
            Me.columnKazeiUriageKingaku4Kbn = MyBase.Columns("KazeiUriageKingaku4Kbn")
            Me.columnKazeiUriageKingaku5 = MyBase.Columns("KazeiUriageKingaku5")
            Me.columnKazeiUriageKingaku5Kbn = MyBase.Columns("KazeiUriageKingaku5Kbn")
            Me.columnKazeiUriageKingaku6 = MyBase.Columns("KazeiUriageKingaku6")
            Me.columnKazeiUriageKingaku6B = MyBase.Columns("KazeiUriageKingaku6B")
            Me.columnKazeiUriageKingaku6BKbn = MyBase.Columns("KazeiUriageKingaku6BKbn")
            Me.columnKazeiUriageKingaku6C = MyBase.Columns("KazeiUriageKingaku6C")
            Me.columnKazeiUriageKingaku6CKbn = MyBase.Columns("KazeiUriageKingaku6CKbn")
            Me.columnKazeiUriageShotokuName = MyBase.Columns("KazeiUriageShotokuName")
            Me.columnKazeiUriageKingaku7 = MyBase.Columns("KazeiUriageKingaku7")
            Me.columnKazeiUriageKingaku8 = MyBase.Columns("KazeiUriageKingaku8")
            Me.columnKazeiUriageKingaku9 = MyBase.Columns("KazeiUriageKingaku9")
            Me.columnKazeiUriageKingaku9B = MyBase.Columns("KazeiUriageKingaku9B")
            Me.columnKazeiUriageKingaku9C = MyBase.Columns("KazeiUriageKingaku9C")
            Me.columnKazeiUriageKingaku10 = MyBase.Columns("KazeiUriageKingaku10")
            Me.columnKazeiUriageKingaku11 = MyBase.Columns("KazeiUriageKingaku11")
            Me.columnKazeiUriageKingaku12 = MyBase.Columns("KazeiUriageKingaku12")
            Me.columnKazeiUriageKingaku12B = MyBase.Columns("KazeiUriageKingaku12B")
            Me.columnKazeiUriageKingaku12C = MyBase.Columns("KazeiUriageKingaku12C")
            Me.columnKazeiUriageKingaku13 = MyBase.Columns("KazeiUriageKingaku13")
            Me.columnKazeiUriageKingaku13B = MyBase.Columns("KazeiUriageKingaku13B")
            Me.columnKazeiUriageKingaku13C = MyBase.Columns("KazeiUriageKingaku13C")
            Me.columnKazeiUriageKariuke14 = MyBase.Columns("KazeiUriageKariuke14")
            Me.columnKazeiUriageZeikomi14 = MyBase.Columns("KazeiUriageZeikomi14")
            Me.columnKazeiUriageKingaku14 = MyBase.Columns("KazeiUriageKingaku14")
            Me.columnKazeiUriageKariuke15 = MyBase.Columns("KazeiUriageKariuke15")
            Me.columnKazeiUriageZeikomi15 = MyBase.Columns("KazeiUriageZeikomi15")
            Me.columnKazeiUriageKingaku15 = MyBase.Columns("KazeiUriageKingaku15")
            Me.columnKazeiUriageKingaku16 = MyBase.Columns("KazeiUriageKingaku16")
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
            Me.columnKazeiUriageZeiTekiyoKbn = New Global.System.Data.DataColumn("KazeiUriageZeiTekiyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageZeiTekiyoKbn)
            Me.columnKazeiUriageKingaku1 = New Global.System.Data.DataColumn("KazeiUriageKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1)
            Me.columnKazeiUriageKingaku1Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1Kbn)
            Me.columnKazeiUriageKingaku2 = New Global.System.Data.DataColumn("KazeiUriageKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2)
            Me.columnKazeiUriageKingaku2Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2Kbn)
            Me.columnKazeiUriageKingaku3 = New Global.System.Data.DataColumn("KazeiUriageKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3)
            Me.columnKazeiUriageKingaku3B = New Global.System.Data.DataColumn("KazeiUriageKingaku3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3B)
            Me.columnKazeiUriageKingaku3BKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku3BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3BKbn)
            Me.columnKazeiUriageKingaku3C = New Global.System.Data.DataColumn("KazeiUriageKingaku3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3C)
            Me.columnKazeiUriageKingaku3CKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku3CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3CKbn)
            Me.columnKazeiUriageKingaku4 = New Global.System.Data.DataColumn("KazeiUriageKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku4)
            Me.columnKazeiUriageKingaku4Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku4Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku4Kbn)
            Me.columnKazeiUriageKingaku5 = New Global.System.Data.DataColumn("KazeiUriageKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku5)
            Me.columnKazeiUriageKingaku5Kbn = New Global.System.Data.DataColumn("KazeiUriageKingaku5Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku5Kbn)
            Me.columnKazeiUriageKingaku6 = New Global.System.Data.DataColumn("KazeiUriageKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku6)
            Me.columnKazeiUriageKingaku6B = New Global.System.Data.DataColumn("KazeiUriageKingaku6B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku6B)
            Me.columnKazeiUriageKingaku6BKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku6BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku6BKbn)
            Me.columnKazeiUriageKingaku6C = New Global.System.Data.DataColumn("KazeiUriageKingaku6C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku6C)
            Me.columnKazeiUriageKingaku6CKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku6CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku6CKbn)
            Me.columnKazeiUriageShotokuName = New Global.System.Data.DataColumn("KazeiUriageShotokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageShotokuName)
            Me.columnKazeiUriageKingaku7 = New Global.System.Data.DataColumn("KazeiUriageKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku7)
            Me.columnKazeiUriageKingaku8 = New Global.System.Data.DataColumn("KazeiUriageKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku8)
            Me.columnKazeiUriageKingaku9 = New Global.System.Data.DataColumn("KazeiUriageKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku9)
            Me.columnKazeiUriageKingaku9B = New Global.System.Data.DataColumn("KazeiUriageKingaku9B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku9B)
            Me.columnKazeiUriageKingaku9C = New Global.System.Data.DataColumn("KazeiUriageKingaku9C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku9C)
            Me.columnKazeiUriageKingaku10 = New Global.System.Data.DataColumn("KazeiUriageKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku10)
            Me.columnKazeiUriageKingaku11 = New Global.System.Data.DataColumn("KazeiUriageKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku11)
            Me.columnKazeiUriageKingaku12 = New Global.System.Data.DataColumn("KazeiUriageKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku12)
            Me.columnKazeiUriageKingaku12B = New Global.System.Data.DataColumn("KazeiUriageKingaku12B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku12B)
            Me.columnKazeiUriageKingaku12C = New Global.System.Data.DataColumn("KazeiUriageKingaku12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku12C)
            Me.columnKazeiUriageKingaku13 = New Global.System.Data.DataColumn("KazeiUriageKingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku13)
            Me.columnKazeiUriageKingaku13B = New Global.System.Data.DataColumn("KazeiUriageKingaku13B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku13B)
            Me.columnKazeiUriageKingaku13C = New Global.System.Data.DataColumn("KazeiUriageKingaku13C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku13C)
            Me.columnKazeiUriageKariuke14 = New Global.System.Data.DataColumn("KazeiUriageKariuke14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKariuke14)
            Me.columnKazeiUriageZeikomi14 = New Global.System.Data.DataColumn("KazeiUriageZeikomi14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageZeikomi14)
            Me.columnKazeiUriageKingaku14 = New Global.System.Data.DataColumn("KazeiUriageKingaku14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku14)
            Me.columnKazeiUriageKariuke15 = New Global.System.Data.DataColumn("KazeiUriageKariuke15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKariuke15)
            Me.columnKazeiUriageZeikomi15 = New Global.System.Data.DataColumn("KazeiUriageZeikomi15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageZeikomi15)
            Me.columnKazeiUriageKingaku15 = New Global.System.Data.DataColumn("KazeiUriageKingaku15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku15)
            Me.columnKazeiUriageKingaku16 = New Global.System.Data.DataColumn("KazeiUriageKingaku16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku16)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnJimushoID.MaxLength = 10
            Me.columnNaibuID.AllowDBNull = false
            Me.columnKazeiUriageZeiTekiyoKbn.MaxLength = 1
            Me.columnKazeiUriageShotokuName.MaxLength = 10
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_Shz8perKazeiUriageRow() As T_Shz8perKazeiUriageRow
            Return CType(Me.NewRow,T_Shz8perKazeiUriageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz8perKazeiUriageRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz8perKazeiUriageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Shz8perKazeiUriageRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Shz8perKazeiUriageRowChanged(Me, New T_Shz8perKazeiUriageRowChangeEvent(CType(e.Row,T_Shz8perKazeiUriageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Shz8perKazeiUriageRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Shz8perKazeiUriageRowChanging(Me, New T_Shz8perKazeiUriageRowChangeEvent(CType(e.Row,T_Shz8perKazeiUriageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Shz8perKazeiUriageRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Shz8perKazeiUriageRowDeleted(Me, New T_Shz8perKazeiUriageRowChangeEvent(CType(e.Row,T_Shz8perKazeiUriageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz8perKazeiUriageRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz8perKazeiUriageRowDeleting(Me, New T_Shz8perKazeiUriageRowChangeEvent(CType(e.Row,T_Shz8perKazeiUriageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Shz8perKazeiUriageRow(ByVal row As T_Shz8perKazeiUriageRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Shz8perKazeiUriageData = New Shz8perKazeiUriageData()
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
            attribute2.FixedValue = "T_Shz8perKazeiUriageDataTable"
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
    Partial Public Class T_Shz8perKazeiUriageRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz8perKazeiUriage As T_Shz8perKazeiUriageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz8perKazeiUriage = CType(Me.Table,T_Shz8perKazeiUriageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perKazeiUriage.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_Shz8perKazeiUriage.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageZeiTekiyoKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeiTekiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeiTekiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageZeiTekiyoKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeiTekiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageZeiTekiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeiTekiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku1Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku2Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku2Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku2Kbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3B() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku3B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku3BKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3C() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku3C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku3CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku3CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku3CKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku4() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku4Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku4Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku4Kbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku5() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku5Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku5Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku5Kbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku6() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku6B() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku6B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku6B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku6BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku6BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku6BKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku6C() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku6C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku6C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku6CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku6CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku6CKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageShotokuName() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageShotokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageShotokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageShotokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageShotokuName' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageShotokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku7() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku8() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku9() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku9B() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku9B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku9B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku9C() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku9C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku9C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku10() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku11() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku12() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku12B() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku12B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku12B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku12C() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku12C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku12C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku13() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku13() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku13B() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku13B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku13B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku13C() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku13C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku13C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKariuke14() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKariuke14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKariuke14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKariuke14() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKariuke14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKariuke14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKariuke14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageZeikomi14() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeikomi14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeikomi14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageZeikomi14() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeikomi14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageZeikomi14' の値は DBNull です。", _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeikomi14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku14() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku14() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKariuke15() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKariuke15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKariuke15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKariuke15() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKariuke15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKariuke15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKariuke15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageZeikomi15() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeikomi15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeikomi15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageZeikomi15() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeikomi15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageZeikomi15' の値は DBNull です。", _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeikomi15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku15() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku15() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku16() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku16Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku16() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'KazeiUriageKingaku16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz8perKazeiUriage.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perKazeiUriage.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz8perKazeiUriage.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz8perKazeiUriage.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perKazeiUriage' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perKazeiUriage.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageZeiTekiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeiTekiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageZeiTekiyoKbnNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeiTekiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku1Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku1KbnNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku2Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku2KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku2KbnNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku2KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku3Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku3BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku3BNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku3BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3BKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku3BKbnNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku3CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku3CNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku3CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3CKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku3CKbnNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku3CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku4Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku4KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku4KbnNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku4KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku5Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku5KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku5KbnNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku5KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku6Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku6BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku6BNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku6BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6BKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku6BKbnNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku6CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku6CNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku6CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6CKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku6CKbnNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku6CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageShotokuNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageShotokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageShotokuNameNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageShotokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku7Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku7Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku8Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku8Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku9Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku9Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku9BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku9BNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku9CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku9CNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku9CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku10Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku11Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku12Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku12Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku12BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku12BNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku12CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku12CNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku12CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku13Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku13BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku13BNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku13CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku13CNull()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku13CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKariuke14Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKariuke14Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKariuke14Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKariuke14Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageZeikomi14Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeikomi14Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageZeikomi14Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeikomi14Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku14Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku14Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku14Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku14Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKariuke15Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKariuke15Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKariuke15Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKariuke15Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageZeikomi15Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeikomi15Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageZeikomi15Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageZeikomi15Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku15Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku15Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku15Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku15Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku16Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku16Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageKingaku16Null()
            Me(Me.tableT_Shz8perKazeiUriage.KazeiUriageKingaku16Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableT_Shz8perKazeiUriage.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_Shz8perKazeiUriage.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perKazeiUriage.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_Shz8perKazeiUriage.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class T_Shz8perKazeiUriageRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_Shz8perKazeiUriageRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As T_Shz8perKazeiUriageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As T_Shz8perKazeiUriageRow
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
