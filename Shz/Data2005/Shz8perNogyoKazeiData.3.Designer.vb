Option Strict Off
Option Explicit On

Partial Public Class Shz8perNogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perNogyoKazeiDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz8perNogyoKazeiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_Shz8perNogyoKazeiRow() As T_Shz8perNogyoKazeiRow
            Return CType(Me.NewRow,T_Shz8perNogyoKazeiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz8perNogyoKazeiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz8perNogyoKazeiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Shz8perNogyoKazeiRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Shz8perNogyoKazeiRowChanged(Me, New T_Shz8perNogyoKazeiRowChangeEvent(CType(e.Row,T_Shz8perNogyoKazeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Shz8perNogyoKazeiRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Shz8perNogyoKazeiRowChanging(Me, New T_Shz8perNogyoKazeiRowChangeEvent(CType(e.Row,T_Shz8perNogyoKazeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Shz8perNogyoKazeiRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Shz8perNogyoKazeiRowDeleted(Me, New T_Shz8perNogyoKazeiRowChangeEvent(CType(e.Row,T_Shz8perNogyoKazeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz8perNogyoKazeiRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz8perNogyoKazeiRowDeleting(Me, New T_Shz8perNogyoKazeiRowChangeEvent(CType(e.Row,T_Shz8perNogyoKazeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Shz8perNogyoKazeiRow(ByVal row As T_Shz8perNogyoKazeiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Shz8perNogyoKazeiData = New Shz8perNogyoKazeiData()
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
            attribute2.FixedValue = "T_Shz8perNogyoKazeiDataTable"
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
    Partial Public Class T_Shz8perNogyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz8perNogyoKazei As T_Shz8perNogyoKazeiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz8perNogyoKazei = CType(Me.Table,T_Shz8perNogyoKazeiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perNogyoKazei.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_Shz8perNogyoKazei.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiZeiTekiyoKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiZeiTekiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiZeiTekiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiZeiTekiyoKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiZeiTekiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazeiZeiTekiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazeiZeiTekiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei1A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei1A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei1B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei1C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei1C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei1D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei1D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei1D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei1E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei1E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei1E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2KajiA() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiAColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiAColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2KajiA() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiAColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei2KajiA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiAColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2KajiC() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiCColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2KajiC() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei2KajiC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiCColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2KajiD() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2KajiD() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei2KajiD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2KajiE() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiEColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiEColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2KajiE() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiEColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei2KajiE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2KajiEColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2JigyoA() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoAColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoAColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2JigyoA() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoAColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei2JigyoA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoAColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2JigyoB() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoBColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoBColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2JigyoB() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoBColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei2JigyoB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoBColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2JigyoC() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoCColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2JigyoC() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei2JigyoC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoCColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2JigyoD() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2JigyoD() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei2JigyoD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei2JigyoDColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
