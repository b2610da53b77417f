Option Strict Off
Option Explicit On

Partial Public Class Shz10PerKazeiNogyoData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz10PerKazeiNogyoDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerKazeiNogyoRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewT_Shz10PerKazeiNogyoRow() As T_Shz10PerKazeiNogyoRow
            Return CType(Me.NewRow, T_Shz10PerKazeiNogyoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz10PerKazeiNogyoRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz10PerKazeiNogyoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Shz10PerKazeiNogyoRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiNogyoRowChanged(Me, New T_Shz10PerKazeiNogyoRowChangeEvent(CType(e.Row, T_Shz10PerKazeiNogyoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Shz10PerKazeiNogyoRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiNogyoRowChanging(Me, New T_Shz10PerKazeiNogyoRowChangeEvent(CType(e.Row, T_Shz10PerKazeiNogyoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Shz10PerKazeiNogyoRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiNogyoRowDeleted(Me, New T_Shz10PerKazeiNogyoRowChangeEvent(CType(e.Row, T_Shz10PerKazeiNogyoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz10PerKazeiNogyoRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiNogyoRowDeleting(Me, New T_Shz10PerKazeiNogyoRowChangeEvent(CType(e.Row, T_Shz10PerKazeiNogyoRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveT_Shz10PerKazeiNogyoRow(ByVal row As T_Shz10PerKazeiNogyoRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Shz10PerKazeiNogyoData = New Shz10PerKazeiNogyoData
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
            attribute2.FixedValue = "T_Shz10PerKazeiNogyoDataTable"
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
    Partial Public Class T_Shz10PerKazeiNogyoRow
        Inherits Global.System.Data.DataRow

        Private tableT_Shz10PerKazeiNogyo As T_Shz10PerKazeiNogyoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz10PerKazeiNogyo = CType(Me.Table, T_Shz10PerKazeiNogyoDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiNogyo.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz10PerKazeiNogyo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property


        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_Shz10PerKazeiNogyo.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableT_Shz10PerKazeiNogyo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei1A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1AColumn.ColumnName) = value
            End Set
        End Property


        Public Property NogyoKazei1A() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei1A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei1B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1BColumn.ColumnName) = value
            End Set
        End Property


        Public Property NogyoKazei1B() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei1B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei1C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1CColumn.ColumnName) = value
            End Set
        End Property


        Public Property NogyoKazei1C() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei1C' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1CColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei1D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1DColumn.ColumnName) = value
            End Set
        End Property


        Public Property NogyoKazei1D() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei1D' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei1E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1EColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1EColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei1E() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei1E' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1EColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei1F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1FColumn.ColumnName) = value
            End Set
        End Property


        Public Property NogyoKazei1F() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei1F' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei1FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei2KajiA() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiAColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiAColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei2KajiA() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiAColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei2KajiA' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiAColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei2KajiC() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiCColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiCColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei2KajiC() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei2KajiC' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiCColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei2KajiD() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiDColumn.ColumnName) = value
            End Set
        End Property


        Public Property NogyoKazei2KajiD() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei2KajiD' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei2KajiE() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiEColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiEColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei2KajiE() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiEColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei2KajiE' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiEColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei2KajiF() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiFColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiFColumn.ColumnName) = value
            End Set
        End Property


        Public Property NogyoKazei2KajiF() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei2KajiF' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2KajiFColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei2JigyoA() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoAColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoAColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei2JigyoA() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoAColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei2JigyoA' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoAColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei2JigyoB() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoBColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoBColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei2JigyoB() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoBColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei2JigyoB' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoBColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei2JigyoC() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoCColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoCColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei2JigyoC() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei2JigyoC' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei2JigyoCColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
