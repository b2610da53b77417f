Option Strict Off
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerFhyo5_1KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo5_1KaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerFhyo5_1KaniRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewT_Shz10PerFhyo5_1KaniRow() As T_Shz10PerFhyo5_1KaniRow
            Return CType(Me.NewRow, T_Shz10PerFhyo5_1KaniRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz10PerFhyo5_1KaniRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz10PerFhyo5_1KaniRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Shz10PerFhyo5_1KaniRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo5_1KaniRowChanged(Me, New T_Shz10PerFhyo5_1KaniRowChangeEvent(CType(e.Row, T_Shz10PerFhyo5_1KaniRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Shz10PerFhyo5_1KaniRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo5_1KaniRowChanging(Me, New T_Shz10PerFhyo5_1KaniRowChangeEvent(CType(e.Row, T_Shz10PerFhyo5_1KaniRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Shz10PerFhyo5_1KaniRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo5_1KaniRowDeleted(Me, New T_Shz10PerFhyo5_1KaniRowChangeEvent(CType(e.Row, T_Shz10PerFhyo5_1KaniRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz10PerFhyo5_1KaniRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo5_1KaniRowDeleting(Me, New T_Shz10PerFhyo5_1KaniRowChangeEvent(CType(e.Row, T_Shz10PerFhyo5_1KaniRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveT_Shz10PerFhyo5_1KaniRow(ByVal row As T_Shz10PerFhyo5_1KaniRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Shz10PerFhyo5_1KaniData = New Shz10PerFhyo5_1KaniData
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
            attribute2.FixedValue = "T_Shz10PerFhyo5_1KaniDataTable"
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
    Partial Public Class T_Shz10PerFhyo5_1KaniRow
        Inherits Global.System.Data.DataRow

        Private tableT_Shz10PerFhyo5_1Kani As T_Shz10PerFhyo5_1KaniDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz10PerFhyo5_1Kani = CType(Me.Table, T_Shz10PerFhyo5_1KaniDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID As String
            Get
                Return NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo5_1Kani.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableT_Shz10PerFhyo5_1Kani.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_1Kingaku1X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1XColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1XColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku1X As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku1X' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1XColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_1Kingaku1D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku1D As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku1D' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_1Kingaku1DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1DKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku1DKbn As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku1DKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_1Kingaku1E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1EColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1EColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku1E As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku1E' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_1Kingaku1EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1EKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1EKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku1EKbn As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku1EKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1EKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_1Kingaku1F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1FColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku1F As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku1F' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku1FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_1Kingaku2X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2XColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2XColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku2X As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku2X' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2XColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_1Kingaku2D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku2D As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku2D' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_1Kingaku2E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2EColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2EColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku2E As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku2E' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_1Kingaku2F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2FColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku2F As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku2F' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku2FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_1Kingaku3X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku3XColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku3XColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku3X As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku3XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku3X' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku3XColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_1Kingaku3D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku3DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku3DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo5_1Kingaku3D As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku3D' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku3DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo5_1Kingaku3E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku3EColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku3EColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
