Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ShzV272KazeiShiireData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ShzV272KazeiShiireData
    Inherits Global.System.Data.DataSet

    Public Const TypeDataSetId As String = "ShzV272KazeiShiireData"

    Private tableT_ShzV272KazeiShiire As T_ShzV272KazeiShiireDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("T_ShzV272KazeiShiire")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzV272KazeiShiireDataTable(ds.Tables("T_ShzV272KazeiShiire")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property T_ShzV272KazeiShiire() As T_ShzV272KazeiShiireDataTable
        Get
            Return Me.tableT_ShzV272KazeiShiire
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzV272KazeiShiireData = CType(MyBase.Clone, ShzV272KazeiShiireData)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("T_ShzV272KazeiShiire")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzV272KazeiShiireDataTable(ds.Tables("T_ShzV272KazeiShiire")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_ShzV272KazeiShiire = CType(MyBase.Tables("T_ShzV272KazeiShiire"), T_ShzV272KazeiShiireDataTable)
        If (initTable = True) Then
            If (Not (Me.tableT_ShzV272KazeiShiire) Is Nothing) Then
                Me.tableT_ShzV272KazeiShiire.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_ShzV272KazeiShiire = New T_ShzV272KazeiShiireDataTable()
        MyBase.Tables.Add(Me.tableT_ShzV272KazeiShiire)
        Me.CaseSensitive = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeT_ShzV272KazeiShiire() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ShzV272KazeiShiireData = New ShzV272KazeiShiireData()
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))

                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub T_ShzV272KazeiShiireRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzV272KazeiShiireRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class T_ShzV272KazeiShiireDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzV272KazeiShiireRow)

        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku1 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku1Kbn As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku2 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku2Kbn As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku3 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku4 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku4Kbn As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku5 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku5Kbn As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku6 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku7 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku7Kbn As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku8 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku8Kbn As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku9 As Global.System.Data.DataColumn

        Private columnKazeiShiireShotokuName As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku10 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku11 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku12 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku13 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku14 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku15 As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku16 As Global.System.Data.DataColumn

        Private columnKazeiShiireKaribarai As Global.System.Data.DataColumn

        Private columnKazeiShiire16Zeikomi As Global.System.Data.DataColumn

        Private columnKazeiShiireKingaku17 As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "T_ShzV272KazeiShiire"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku1Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku2Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku4KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku4Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku5KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku5Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku7KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku7Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku8KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku8Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireShotokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireShotokuName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku16
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKaribaraiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKaribarai
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiire16ZeikomiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiire16Zeikomi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiShiireKingaku17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiireKingaku17
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzV272KazeiShiireRow
            Get
                Return CType(Me.Rows(index), T_ShzV272KazeiShiireRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_ShzV272KazeiShiireRowChanging As T_ShzV272KazeiShiireRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_ShzV272KazeiShiireRowChanged As T_ShzV272KazeiShiireRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_ShzV272KazeiShiireRowDeleting As T_ShzV272KazeiShiireRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_ShzV272KazeiShiireRowDeleted As T_ShzV272KazeiShiireRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddT_ShzV272KazeiShiireRow(ByVal row As T_ShzV272KazeiShiireRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddT_ShzV272KazeiShiireRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KazeiShiireKingaku1 As Decimal, ByVal KazeiShiireKingaku1Kbn As Boolean, ByVal KazeiShiireKingaku2 As Decimal, ByVal KazeiShiireKingaku2Kbn As Boolean, ByVal KazeiShiireKingaku3 As Decimal, ByVal KazeiShiireKingaku4 As Decimal, ByVal KazeiShiireKingaku4Kbn As Boolean, ByVal KazeiShiireKingaku5 As Decimal, ByVal KazeiShiireKingaku5Kbn As Boolean, ByVal KazeiShiireKingaku6 As Decimal, ByVal KazeiShiireKingaku7 As Decimal, ByVal KazeiShiireKingaku7Kbn As Boolean, ByVal KazeiShiireKingaku8 As Decimal, ByVal KazeiShiireKingaku8Kbn As Boolean, ByVal KazeiShiireKingaku9 As Decimal, ByVal KazeiShiireShotokuName As String, ByVal KazeiShiireKingaku10 As Decimal, ByVal KazeiShiireKingaku11 As Decimal, ByVal KazeiShiireKingaku12 As Decimal, ByVal KazeiShiireKingaku13 As Decimal, ByVal KazeiShiireKingaku14 As Decimal, ByVal KazeiShiireKingaku15 As Decimal, ByVal KazeiShiireKingaku16 As Decimal, ByVal KazeiShiireKaribarai As Decimal, ByVal KazeiShiire16Zeikomi As Decimal, ByVal KazeiShiireKingaku17 As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As T_ShzV272KazeiShiireRow
            Dim rowT_ShzV272KazeiShiireRow As T_ShzV272KazeiShiireRow = CType(Me.NewRow, T_ShzV272KazeiShiireRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KazeiShiireKingaku1, KazeiShiireKingaku1Kbn, KazeiShiireKingaku2, KazeiShiireKingaku2Kbn, KazeiShiireKingaku3, KazeiShiireKingaku4, KazeiShiireKingaku4Kbn, KazeiShiireKingaku5, KazeiShiireKingaku5Kbn, KazeiShiireKingaku6, KazeiShiireKingaku7, KazeiShiireKingaku7Kbn, KazeiShiireKingaku8, KazeiShiireKingaku8Kbn, KazeiShiireKingaku9, KazeiShiireShotokuName, KazeiShiireKingaku10, KazeiShiireKingaku11, KazeiShiireKingaku12, KazeiShiireKingaku13, KazeiShiireKingaku14, KazeiShiireKingaku15, KazeiShiireKingaku16, KazeiShiireKaribarai, KazeiShiire16Zeikomi, KazeiShiireKingaku17, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzV272KazeiShiireRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzV272KazeiShiireRow)
            Return rowT_ShzV272KazeiShiireRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzV272KazeiShiireRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}), T_ShzV272KazeiShiireRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzV272KazeiShiireDataTable = CType(MyBase.Clone, T_ShzV272KazeiShiireDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzV272KazeiShiireDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKazeiShiireKingaku1 = MyBase.Columns("KazeiShiireKingaku1")
            Me.columnKazeiShiireKingaku1Kbn = MyBase.Columns("KazeiShiireKingaku1Kbn")
            Me.columnKazeiShiireKingaku2 = MyBase.Columns("KazeiShiireKingaku2")
            Me.columnKazeiShiireKingaku2Kbn = MyBase.Columns("KazeiShiireKingaku2Kbn")
            Me.columnKazeiShiireKingaku3 = MyBase.Columns("KazeiShiireKingaku3")
            Me.columnKazeiShiireKingaku4 = MyBase.Columns("KazeiShiireKingaku4")
            Me.columnKazeiShiireKingaku4Kbn = MyBase.Columns("KazeiShiireKingaku4Kbn")
            Me.columnKazeiShiireKingaku5 = MyBase.Columns("KazeiShiireKingaku5")
            Me.columnKazeiShiireKingaku5Kbn = MyBase.Columns("KazeiShiireKingaku5Kbn")
            Me.columnKazeiShiireKingaku6 = MyBase.Columns("KazeiShiireKingaku6")
            Me.columnKazeiShiireKingaku7 = MyBase.Columns("KazeiShiireKingaku7")
            Me.columnKazeiShiireKingaku7Kbn = MyBase.Columns("KazeiShiireKingaku7Kbn")
            Me.columnKazeiShiireKingaku8 = MyBase.Columns("KazeiShiireKingaku8")
            Me.columnKazeiShiireKingaku8Kbn = MyBase.Columns("KazeiShiireKingaku8Kbn")
            Me.columnKazeiShiireKingaku9 = MyBase.Columns("KazeiShiireKingaku9")
            Me.columnKazeiShiireShotokuName = MyBase.Columns("KazeiShiireShotokuName")
            Me.columnKazeiShiireKingaku10 = MyBase.Columns("KazeiShiireKingaku10")
            Me.columnKazeiShiireKingaku11 = MyBase.Columns("KazeiShiireKingaku11")
            Me.columnKazeiShiireKingaku12 = MyBase.Columns("KazeiShiireKingaku12")
            Me.columnKazeiShiireKingaku13 = MyBase.Columns("KazeiShiireKingaku13")
            Me.columnKazeiShiireKingaku14 = MyBase.Columns("KazeiShiireKingaku14")
            Me.columnKazeiShiireKingaku15 = MyBase.Columns("KazeiShiireKingaku15")
            Me.columnKazeiShiireKingaku16 = MyBase.Columns("KazeiShiireKingaku16")
            Me.columnKazeiShiireKaribarai = MyBase.Columns("KazeiShiireKaribarai")
            Me.columnKazeiShiire16Zeikomi = MyBase.Columns("KazeiShiire16Zeikomi")
            Me.columnKazeiShiireKingaku17 = MyBase.Columns("KazeiShiireKingaku17")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKazeiShiireKingaku1 = New Global.System.Data.DataColumn("KazeiShiireKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku1)
            Me.columnKazeiShiireKingaku1Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku1Kbn)
            Me.columnKazeiShiireKingaku2 = New Global.System.Data.DataColumn("KazeiShiireKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku2)
            Me.columnKazeiShiireKingaku2Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku2Kbn)
            Me.columnKazeiShiireKingaku3 = New Global.System.Data.DataColumn("KazeiShiireKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku3)
            Me.columnKazeiShiireKingaku4 = New Global.System.Data.DataColumn("KazeiShiireKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku4)
            Me.columnKazeiShiireKingaku4Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku4Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku4Kbn)
            Me.columnKazeiShiireKingaku5 = New Global.System.Data.DataColumn("KazeiShiireKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku5)
            Me.columnKazeiShiireKingaku5Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku5Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku5Kbn)
            Me.columnKazeiShiireKingaku6 = New Global.System.Data.DataColumn("KazeiShiireKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku6)
            Me.columnKazeiShiireKingaku7 = New Global.System.Data.DataColumn("KazeiShiireKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku7)
            Me.columnKazeiShiireKingaku7Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku7Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku7Kbn)
            Me.columnKazeiShiireKingaku8 = New Global.System.Data.DataColumn("KazeiShiireKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku8)
            Me.columnKazeiShiireKingaku8Kbn = New Global.System.Data.DataColumn("KazeiShiireKingaku8Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku8Kbn)
            Me.columnKazeiShiireKingaku9 = New Global.System.Data.DataColumn("KazeiShiireKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku9)
            Me.columnKazeiShiireShotokuName = New Global.System.Data.DataColumn("KazeiShiireShotokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireShotokuName)
            Me.columnKazeiShiireKingaku10 = New Global.System.Data.DataColumn("KazeiShiireKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku10)
            Me.columnKazeiShiireKingaku11 = New Global.System.Data.DataColumn("KazeiShiireKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku11)
            Me.columnKazeiShiireKingaku12 = New Global.System.Data.DataColumn("KazeiShiireKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku12)
            Me.columnKazeiShiireKingaku13 = New Global.System.Data.DataColumn("KazeiShiireKingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku13)
            Me.columnKazeiShiireKingaku14 = New Global.System.Data.DataColumn("KazeiShiireKingaku14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku14)
            Me.columnKazeiShiireKingaku15 = New Global.System.Data.DataColumn("KazeiShiireKingaku15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku15)
            Me.columnKazeiShiireKingaku16 = New Global.System.Data.DataColumn("KazeiShiireKingaku16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku16)
            Me.columnKazeiShiireKaribarai = New Global.System.Data.DataColumn("KazeiShiireKaribarai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKaribarai)
            Me.columnKazeiShiire16Zeikomi = New Global.System.Data.DataColumn("KazeiShiire16Zeikomi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiire16Zeikomi)
            Me.columnKazeiShiireKingaku17 = New Global.System.Data.DataColumn("KazeiShiireKingaku17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku17)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, True))
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.CaseSensitive = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewT_ShzV272KazeiShiireRow() As T_ShzV272KazeiShiireRow
            Return CType(Me.NewRow, T_ShzV272KazeiShiireRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzV272KazeiShiireRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzV272KazeiShiireRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ShzV272KazeiShiireRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ShzV272KazeiShiireRowChanged(Me, New T_ShzV272KazeiShiireRowChangeEvent(CType(e.Row, T_ShzV272KazeiShiireRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzV272KazeiShiireRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ShzV272KazeiShiireRowChanging(Me, New T_ShzV272KazeiShiireRowChangeEvent(CType(e.Row, T_ShzV272KazeiShiireRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzV272KazeiShiireRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzV272KazeiShiireRowDeleted(Me, New T_ShzV272KazeiShiireRowChangeEvent(CType(e.Row, T_ShzV272KazeiShiireRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzV272KazeiShiireRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzV272KazeiShiireRowDeleting(Me, New T_ShzV272KazeiShiireRowChangeEvent(CType(e.Row, T_ShzV272KazeiShiireRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveT_ShzV272KazeiShiireRow(ByVal row As T_ShzV272KazeiShiireRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzV272KazeiShiireData = New ShzV272KazeiShiireData()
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
            attribute2.FixedValue = "T_ShzV272KazeiShiireDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    Public Class T_ShzV272KazeiShiireRow
        Inherits Global.System.Data.DataRow

        Private tableT_ShzV272KazeiShiire As T_ShzV272KazeiShiireDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzV272KazeiShiire = CType(Me.Table, T_ShzV272KazeiShiireDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272KazeiShiire.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzV272KazeiShiire.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzV272KazeiShiire.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableT_ShzV272KazeiShiire.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku1() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku1Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku1() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku1Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku1Kbn() As Boolean
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku2() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku2() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku2Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku2Kbn() As Boolean
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku2Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku3() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku3() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku4() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku4() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku4Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku4Kbn() As Boolean
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku4Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku5() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku5() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku5Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku5Kbn() As Boolean
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku5Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku6() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku6() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku6Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku7() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku7() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku7Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku7Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku7KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku7KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku7Kbn() As Boolean
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku7KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku7Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku7KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku8() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku8() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku8Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku8Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku8KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku8KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku8Kbn() As Boolean
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku8KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku8Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku8KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku9() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku9Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku9() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku9Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireShotokuName() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireShotokuNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireShotokuNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireShotokuName() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireShotokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireShotokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireShotokuNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku10() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku10Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku10Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku10() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku10Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku11() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku11Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku11Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku11() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku11' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku11Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku12() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku12Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku12Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku12() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku12' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku12Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku13() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku13Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku13Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku13() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku13' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku13Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku14() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku14Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku14Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku14() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku14' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku14Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku15() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku15Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku15Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku15() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku15' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku15Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku16() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku16Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku16Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku16() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku16' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku16Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKaribarai() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKaribaraiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKaribaraiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKaribarai() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKaribaraiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKaribarai' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKaribaraiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiire16Zeikomi() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiire16ZeikomiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiire16ZeikomiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiire16Zeikomi() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiire16ZeikomiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiire16Zeikomi' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiire16ZeikomiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiShiireKingaku17() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku17Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku17Column.ColumnName) = value
            End Set
        End Property

        Public Property KazeiShiireKingaku17() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'KazeiShiireKingaku17' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku17Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableT_ShzV272KazeiShiire.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableT_ShzV272KazeiShiire.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272KazeiShiire.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzV272KazeiShiire.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzV272KazeiShiire.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272KazeiShiire.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableT_ShzV272KazeiShiire.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272KazeiShiire' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableT_ShzV272KazeiShiire.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku1Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku1Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku1KbnNull()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku2Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku2Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku2KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku2KbnNull()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku2KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku3Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku3Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku4Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku4Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku4KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku4KbnNull()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku4KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku5Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku5Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku5KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku5KbnNull()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku5KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku6Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku6Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku7Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku7Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku7Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku7KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku7KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku7KbnNull()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku7KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku8Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku8Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku8Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku8KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku8KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku8KbnNull()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku8KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku9Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku9Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku9Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireShotokuNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireShotokuNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireShotokuNameNull()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireShotokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku10Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku10Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku11Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku11Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku12Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku12Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku12Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku13Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku13Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku14Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku14Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku14Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku14Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku15Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku15Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku15Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku15Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku16Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku16Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku16Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku16Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKaribaraiNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKaribaraiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKaribaraiNull()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKaribaraiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiire16ZeikomiNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiire16ZeikomiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiire16ZeikomiNull()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiire16ZeikomiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiShiireKingaku17Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku17Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiShiireKingaku17Null()
            Me(Me.tableT_ShzV272KazeiShiire.KazeiShiireKingaku17Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.RowVersionColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRowVersionNull()
            Me(Me.tableT_ShzV272KazeiShiire.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.LastUpdateUserIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzV272KazeiShiire.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272KazeiShiire.LastUpdateTimeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ShzV272KazeiShiire.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class T_ShzV272KazeiShiireRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As T_ShzV272KazeiShiireRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As T_ShzV272KazeiShiireRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As T_ShzV272KazeiShiireRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
