Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ShzV272Fhyo2IppanData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ShzV272Fhyo2IppanData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ShzV272Fhyo2IppanData"

    Private tableT_ShzV272Fhyo2Ippan As T_ShzV272Fhyo2IppanDataTable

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
            If (Not (ds.Tables("T_ShzV272Fhyo2Ippan")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzV272Fhyo2IppanDataTable(ds.Tables("T_ShzV272Fhyo2Ippan")))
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
    Public ReadOnly Property T_ShzV272Fhyo2Ippan() As T_ShzV272Fhyo2IppanDataTable
        Get
            Return Me.tableT_ShzV272Fhyo2Ippan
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
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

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
        Dim cln As ShzV272Fhyo2IppanData = CType(MyBase.Clone, ShzV272Fhyo2IppanData)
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
            If (Not (ds.Tables("T_ShzV272Fhyo2Ippan")) Is Nothing) Then
                MyBase.Tables.Add(New T_ShzV272Fhyo2IppanDataTable(ds.Tables("T_ShzV272Fhyo2Ippan")))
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
        Me.tableT_ShzV272Fhyo2Ippan = CType(MyBase.Tables("T_ShzV272Fhyo2Ippan"), T_ShzV272Fhyo2IppanDataTable)
        If (initTable = True) Then
            If (Not (Me.tableT_ShzV272Fhyo2Ippan) Is Nothing) Then
                Me.tableT_ShzV272Fhyo2Ippan.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = ShzV272Fhyo2IppanData.TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_ShzV272Fhyo2Ippan = New T_ShzV272Fhyo2IppanDataTable()
        MyBase.Tables.Add(Me.tableT_ShzV272Fhyo2Ippan)
        Me.CaseSensitive = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeT_ShzV272Fhyo2Ippan() As Boolean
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
        Dim ds As ShzV272Fhyo2IppanData = New ShzV272Fhyo2IppanData()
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
    Public Delegate Sub T_ShzV272Fhyo2IppanRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzV272Fhyo2IppanRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class T_ShzV272Fhyo2IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzV272Fhyo2IppanRow)

        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku1 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku1Kbn As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku2 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku3 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku4 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku5 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku6 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku7 As Global.System.Data.DataColumn

        Private columnKazeiUriageRate As Global.System.Data.DataColumn

        Private columnKazeiUriageRateKbn As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku8 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku8Kbn As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku9 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku9Kbn As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku10 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku11 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku11Kbn As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku12 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku13 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku14 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku15 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku16 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku17 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku18 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku19 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku20 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku21 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku22 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku22Kbn As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku23 As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku23Kbn As Global.System.Data.DataColumn

        Private columnFhyo2Kingaku24 As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "T_ShzV272Fhyo2Ippan"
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
        Public ReadOnly Property Fhyo2Kingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku1Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiUriageRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiUriageRateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageRateKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku8KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku8Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku9KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku9Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku11KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku11Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku16
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku17
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku18
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku19
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku20
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku21
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku22
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku22KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku22Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku23
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku23KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku23Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Fhyo2Kingaku24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku24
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzV272Fhyo2IppanRow
            Get
                Return CType(Me.Rows(index), T_ShzV272Fhyo2IppanRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_ShzV272Fhyo2IppanRowChanging As T_ShzV272Fhyo2IppanRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_ShzV272Fhyo2IppanRowChanged As T_ShzV272Fhyo2IppanRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_ShzV272Fhyo2IppanRowDeleting As T_ShzV272Fhyo2IppanRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event T_ShzV272Fhyo2IppanRowDeleted As T_ShzV272Fhyo2IppanRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddT_ShzV272Fhyo2IppanRow(ByVal row As T_ShzV272Fhyo2IppanRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddT_ShzV272Fhyo2IppanRow( _
                    ByVal JimushoID As String, _
                    ByVal NaibuID As Integer, _
                    ByVal Fhyo2Kingaku1 As Decimal, _
                    ByVal Fhyo2Kingaku1Kbn As Boolean, _
                    ByVal Fhyo2Kingaku2 As Decimal, _
                    ByVal Fhyo2Kingaku3 As Decimal, _
                    ByVal Fhyo2Kingaku4 As Decimal, _
                    ByVal Fhyo2Kingaku5 As Decimal, _
                    ByVal Fhyo2Kingaku6 As Decimal, _
                    ByVal Fhyo2Kingaku7 As Decimal, _
                    ByVal KazeiUriageRate As Decimal, _
                    ByVal KazeiUriageRateKbn As Boolean, _
                    ByVal Fhyo2Kingaku8 As Decimal, _
                    ByVal Fhyo2Kingaku8Kbn As Boolean, _
                    ByVal Fhyo2Kingaku9 As Decimal, _
                    ByVal Fhyo2Kingaku9Kbn As Boolean, _
                    ByVal Fhyo2Kingaku10 As Decimal, _
                    ByVal Fhyo2Kingaku11 As Decimal, _
                    ByVal Fhyo2Kingaku11Kbn As Boolean, _
                    ByVal Fhyo2Kingaku12 As Decimal, _
                    ByVal Fhyo2Kingaku13 As Decimal, _
                    ByVal Fhyo2Kingaku14 As Decimal, _
                    ByVal Fhyo2Kingaku15 As Decimal, _
                    ByVal Fhyo2Kingaku16 As Decimal, _
                    ByVal Fhyo2Kingaku17 As Decimal, _
                    ByVal Fhyo2Kingaku18 As Decimal, _
                    ByVal Fhyo2Kingaku19 As Decimal, _
                    ByVal Fhyo2Kingaku20 As Decimal, _
                    ByVal Fhyo2Kingaku21 As Decimal, _
                    ByVal Fhyo2Kingaku22 As Decimal, _
                    ByVal Fhyo2Kingaku22Kbn As Boolean, _
                    ByVal Fhyo2Kingaku23 As Decimal, _
                    ByVal Fhyo2Kingaku23Kbn As Boolean, _
                    ByVal Fhyo2Kingaku24 As Decimal, _
                    ByVal RowVersion As Byte(), _
                    ByVal LastUpdateUserID As String, _
                    ByVal LastUpdateTime As Date) As T_ShzV272Fhyo2IppanRow
            Dim rowT_ShzV272Fhyo2IppanRow As T_ShzV272Fhyo2IppanRow = CType(Me.NewRow, T_ShzV272Fhyo2IppanRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo2Kingaku1, Fhyo2Kingaku1Kbn, Fhyo2Kingaku2, Fhyo2Kingaku3, Fhyo2Kingaku4, Fhyo2Kingaku5, Fhyo2Kingaku6, Fhyo2Kingaku7, KazeiUriageRate, KazeiUriageRateKbn, Fhyo2Kingaku8, Fhyo2Kingaku8Kbn, Fhyo2Kingaku9, Fhyo2Kingaku9Kbn, Fhyo2Kingaku10, Fhyo2Kingaku11, Fhyo2Kingaku11Kbn, Fhyo2Kingaku12, Fhyo2Kingaku13, Fhyo2Kingaku14, Fhyo2Kingaku15, Fhyo2Kingaku16, Fhyo2Kingaku17, Fhyo2Kingaku18, Fhyo2Kingaku19, Fhyo2Kingaku20, Fhyo2Kingaku21, Fhyo2Kingaku22, Fhyo2Kingaku22Kbn, Fhyo2Kingaku23, Fhyo2Kingaku23Kbn, Fhyo2Kingaku24, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzV272Fhyo2IppanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzV272Fhyo2IppanRow)
            Return rowT_ShzV272Fhyo2IppanRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzV272Fhyo2IppanRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}), T_ShzV272Fhyo2IppanRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzV272Fhyo2IppanDataTable = CType(MyBase.Clone, T_ShzV272Fhyo2IppanDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzV272Fhyo2IppanDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo2Kingaku1 = MyBase.Columns("Fhyo2Kingaku1")
            Me.columnFhyo2Kingaku1Kbn = MyBase.Columns("Fhyo2Kingaku1Kbn")
            Me.columnFhyo2Kingaku2 = MyBase.Columns("Fhyo2Kingaku2")
            Me.columnFhyo2Kingaku3 = MyBase.Columns("Fhyo2Kingaku3")
            Me.columnFhyo2Kingaku4 = MyBase.Columns("Fhyo2Kingaku4")
            Me.columnFhyo2Kingaku5 = MyBase.Columns("Fhyo2Kingaku5")
            Me.columnFhyo2Kingaku6 = MyBase.Columns("Fhyo2Kingaku6")
            Me.columnFhyo2Kingaku7 = MyBase.Columns("Fhyo2Kingaku7")
            Me.columnKazeiUriageRate = MyBase.Columns("KazeiUriageRate")
            Me.columnKazeiUriageRateKbn = MyBase.Columns("KazeiUriageRateKbn")
            Me.columnFhyo2Kingaku8 = MyBase.Columns("Fhyo2Kingaku8")
            Me.columnFhyo2Kingaku8Kbn = MyBase.Columns("Fhyo2Kingaku8Kbn")
            Me.columnFhyo2Kingaku9 = MyBase.Columns("Fhyo2Kingaku9")
            Me.columnFhyo2Kingaku9Kbn = MyBase.Columns("Fhyo2Kingaku9Kbn")
            Me.columnFhyo2Kingaku10 = MyBase.Columns("Fhyo2Kingaku10")
            Me.columnFhyo2Kingaku11 = MyBase.Columns("Fhyo2Kingaku11")
            Me.columnFhyo2Kingaku11Kbn = MyBase.Columns("Fhyo2Kingaku11Kbn")
            Me.columnFhyo2Kingaku12 = MyBase.Columns("Fhyo2Kingaku12")
            Me.columnFhyo2Kingaku13 = MyBase.Columns("Fhyo2Kingaku13")
            Me.columnFhyo2Kingaku14 = MyBase.Columns("Fhyo2Kingaku14")
            Me.columnFhyo2Kingaku15 = MyBase.Columns("Fhyo2Kingaku15")
            Me.columnFhyo2Kingaku16 = MyBase.Columns("Fhyo2Kingaku16")
            Me.columnFhyo2Kingaku17 = MyBase.Columns("Fhyo2Kingaku17")
            Me.columnFhyo2Kingaku18 = MyBase.Columns("Fhyo2Kingaku18")
            Me.columnFhyo2Kingaku19 = MyBase.Columns("Fhyo2Kingaku19")
            Me.columnFhyo2Kingaku20 = MyBase.Columns("Fhyo2Kingaku20")
            Me.columnFhyo2Kingaku21 = MyBase.Columns("Fhyo2Kingaku21")
            Me.columnFhyo2Kingaku22 = MyBase.Columns("Fhyo2Kingaku22")
            Me.columnFhyo2Kingaku22Kbn = MyBase.Columns("Fhyo2Kingaku22Kbn")
            Me.columnFhyo2Kingaku23 = MyBase.Columns("Fhyo2Kingaku23")
            Me.columnFhyo2Kingaku23Kbn = MyBase.Columns("Fhyo2Kingaku23Kbn")
            Me.columnFhyo2Kingaku24 = MyBase.Columns("Fhyo2Kingaku24")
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
            Me.columnFhyo2Kingaku1 = New Global.System.Data.DataColumn("Fhyo2Kingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku1)
            Me.columnFhyo2Kingaku1Kbn = New Global.System.Data.DataColumn("Fhyo2Kingaku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku1Kbn)
            Me.columnFhyo2Kingaku2 = New Global.System.Data.DataColumn("Fhyo2Kingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku2)
            Me.columnFhyo2Kingaku3 = New Global.System.Data.DataColumn("Fhyo2Kingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku3)
            Me.columnFhyo2Kingaku4 = New Global.System.Data.DataColumn("Fhyo2Kingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku4)
            Me.columnFhyo2Kingaku5 = New Global.System.Data.DataColumn("Fhyo2Kingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku5)
            Me.columnFhyo2Kingaku6 = New Global.System.Data.DataColumn("Fhyo2Kingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku6)
            Me.columnFhyo2Kingaku7 = New Global.System.Data.DataColumn("Fhyo2Kingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku7)
            Me.columnKazeiUriageRate = New Global.System.Data.DataColumn("KazeiUriageRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageRate)
            Me.columnKazeiUriageRateKbn = New Global.System.Data.DataColumn("KazeiUriageRateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageRateKbn)
            Me.columnFhyo2Kingaku8 = New Global.System.Data.DataColumn("Fhyo2Kingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku8)
            Me.columnFhyo2Kingaku8Kbn = New Global.System.Data.DataColumn("Fhyo2Kingaku8Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku8Kbn)
            Me.columnFhyo2Kingaku9 = New Global.System.Data.DataColumn("Fhyo2Kingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku9)
            Me.columnFhyo2Kingaku9Kbn = New Global.System.Data.DataColumn("Fhyo2Kingaku9Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku9Kbn)
            Me.columnFhyo2Kingaku10 = New Global.System.Data.DataColumn("Fhyo2Kingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku10)
            Me.columnFhyo2Kingaku11 = New Global.System.Data.DataColumn("Fhyo2Kingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku11)
            Me.columnFhyo2Kingaku11Kbn = New Global.System.Data.DataColumn("Fhyo2Kingaku11Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku11Kbn)
            Me.columnFhyo2Kingaku12 = New Global.System.Data.DataColumn("Fhyo2Kingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku12)
            Me.columnFhyo2Kingaku13 = New Global.System.Data.DataColumn("Fhyo2Kingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku13)
            Me.columnFhyo2Kingaku14 = New Global.System.Data.DataColumn("Fhyo2Kingaku14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku14)
            Me.columnFhyo2Kingaku15 = New Global.System.Data.DataColumn("Fhyo2Kingaku15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku15)
            Me.columnFhyo2Kingaku16 = New Global.System.Data.DataColumn("Fhyo2Kingaku16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku16)
            Me.columnFhyo2Kingaku17 = New Global.System.Data.DataColumn("Fhyo2Kingaku17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku17)
            Me.columnFhyo2Kingaku18 = New Global.System.Data.DataColumn("Fhyo2Kingaku18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku18)
            Me.columnFhyo2Kingaku19 = New Global.System.Data.DataColumn("Fhyo2Kingaku19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku19)
            Me.columnFhyo2Kingaku20 = New Global.System.Data.DataColumn("Fhyo2Kingaku20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku20)
            Me.columnFhyo2Kingaku21 = New Global.System.Data.DataColumn("Fhyo2Kingaku21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku21)
            Me.columnFhyo2Kingaku22 = New Global.System.Data.DataColumn("Fhyo2Kingaku22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku22)
            Me.columnFhyo2Kingaku22Kbn = New Global.System.Data.DataColumn("Fhyo2Kingaku22Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku22Kbn)
            Me.columnFhyo2Kingaku23 = New Global.System.Data.DataColumn("Fhyo2Kingaku23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku23)
            Me.columnFhyo2Kingaku23Kbn = New Global.System.Data.DataColumn("Fhyo2Kingaku23Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku23Kbn)
            Me.columnFhyo2Kingaku24 = New Global.System.Data.DataColumn("Fhyo2Kingaku24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku24)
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
        Public Function NewT_ShzV272Fhyo2IppanRow() As T_ShzV272Fhyo2IppanRow
            Return CType(Me.NewRow, T_ShzV272Fhyo2IppanRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzV272Fhyo2IppanRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzV272Fhyo2IppanRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ShzV272Fhyo2IppanRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ShzV272Fhyo2IppanRowChanged(Me, New T_ShzV272Fhyo2IppanRowChangeEvent(CType(e.Row, T_ShzV272Fhyo2IppanRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzV272Fhyo2IppanRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ShzV272Fhyo2IppanRowChanging(Me, New T_ShzV272Fhyo2IppanRowChangeEvent(CType(e.Row, T_ShzV272Fhyo2IppanRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzV272Fhyo2IppanRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzV272Fhyo2IppanRowDeleted(Me, New T_ShzV272Fhyo2IppanRowChangeEvent(CType(e.Row, T_ShzV272Fhyo2IppanRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzV272Fhyo2IppanRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzV272Fhyo2IppanRowDeleting(Me, New T_ShzV272Fhyo2IppanRowChangeEvent(CType(e.Row, T_ShzV272Fhyo2IppanRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveT_ShzV272Fhyo2IppanRow(ByVal row As T_ShzV272Fhyo2IppanRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzV272Fhyo2IppanData = New ShzV272Fhyo2IppanData()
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
            attribute2.FixedValue = "T_ShzV272Fhyo2IppanDataTable"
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
    Public Class T_ShzV272Fhyo2IppanRow
        Inherits Global.System.Data.DataRow

        Private tableT_ShzV272Fhyo2Ippan As T_ShzV272Fhyo2IppanDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzV272Fhyo2Ippan = CType(Me.Table, T_ShzV272Fhyo2IppanDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableT_ShzV272Fhyo2Ippan.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzV272Fhyo2Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableT_ShzV272Fhyo2Ippan.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableT_ShzV272Fhyo2Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku1() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku1Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku1() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku1Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku1KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku1KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku1Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku1KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku2() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku2() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku3() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku4() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku5() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku6() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku6Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku7() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku7Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiUriageRate() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.KazeiUriageRateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.KazeiUriageRateColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageRate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.KazeiUriageRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'KazeiUriageRate' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.KazeiUriageRateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiUriageRateKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.KazeiUriageRateKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.KazeiUriageRateKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageRateKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2Ippan.KazeiUriageRateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'KazeiUriageRateKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272Fhyo2Ippan.KazeiUriageRateKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku8() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku8Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku8Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku8KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku8KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku8Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku8KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku8Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku8KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku9() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku9Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku9Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku9Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku9KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku9KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku9Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku9KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku9Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku9KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku10() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku10Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku10Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku10() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku10Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku11() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku11Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku11Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku11() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku11' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku11Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku11Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku11KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku11KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku11Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku11KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku11Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku11KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku12() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku12Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku12Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku12() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku12' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku12Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku13() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku13Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku13Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku13() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku13' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku13Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku14() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku14Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku14Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku14() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku14' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku14Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku15() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku15Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku15Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku15() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku15' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku15Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku16() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku16Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku16Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku16() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku16' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku16Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku17() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku17Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku17Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku17() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku17' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku17Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku18() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku18Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku18Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku18() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku18' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku18Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku19() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku19Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku19Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku19() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku19' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku19Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku20() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku20Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku20Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku20() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku20' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku20Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku21() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku21Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku21Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku21() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku21' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku21Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku22() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku22Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku22Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku22() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku22' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku22Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku22Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku22KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku22KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku22Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku22KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku22Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku22KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku23() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku23Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku23Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku23() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku23' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku23Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku23Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku23KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku23KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku23Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku23KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku23Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku23KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2Kingaku24() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku24Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku24Column.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2Kingaku24() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'Fhyo2Kingaku24' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku24Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableT_ShzV272Fhyo2Ippan.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableT_ShzV272Fhyo2Ippan.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272Fhyo2Ippan.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzV272Fhyo2Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2Ippan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272Fhyo2Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableT_ShzV272Fhyo2Ippan.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2Ippan' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableT_ShzV272Fhyo2Ippan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku1Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku1Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku1KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku1KbnNull()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku2Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku2Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku2Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku3Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku3Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku3Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku4Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku4Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku4Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku5Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku5Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku5Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku6Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku6Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku6Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku7Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku7Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku7Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiUriageRateNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.KazeiUriageRateColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiUriageRateNull()
            Me(Me.tableT_ShzV272Fhyo2Ippan.KazeiUriageRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiUriageRateKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.KazeiUriageRateKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiUriageRateKbnNull()
            Me(Me.tableT_ShzV272Fhyo2Ippan.KazeiUriageRateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku8Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku8Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku8Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku8KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku8KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku8KbnNull()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku8KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku9Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku9Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku9Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku9KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku9KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku9KbnNull()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku9KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku10Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku10Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku11Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku11Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku11Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku11KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku11KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku11KbnNull()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku11KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku12Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku12Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku12Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku13Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku13Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku14Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku14Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku14Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku14Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku15Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku15Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku15Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku15Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku16Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku16Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku16Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku16Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku17Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku17Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku17Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku17Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku18Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku18Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku18Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku18Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku19Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku19Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku19Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku19Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku20Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku20Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku20Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku20Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku21Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku21Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku21Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku21Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku22Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku22Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku22Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku22Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku22KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku22KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku22KbnNull()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku22KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku23Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku23Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku23Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku23Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku23KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku23KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku23KbnNull()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku23KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFhyo2Kingaku24Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku24Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFhyo2Kingaku24Null()
            Me(Me.tableT_ShzV272Fhyo2Ippan.Fhyo2Kingaku24Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.RowVersionColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRowVersionNull()
            Me(Me.tableT_ShzV272Fhyo2Ippan.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.LastUpdateUserIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzV272Fhyo2Ippan.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272Fhyo2Ippan.LastUpdateTimeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ShzV272Fhyo2Ippan.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class T_ShzV272Fhyo2IppanRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As T_ShzV272Fhyo2IppanRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As T_ShzV272Fhyo2IppanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As T_ShzV272Fhyo2IppanRow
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
