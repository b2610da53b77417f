Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerKazeiJigyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiJigyoDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerKazeiJigyoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_Shz10PerKazeiJigyoRow() As T_Shz10PerKazeiJigyoRow
            Return CType(Me.NewRow,T_Shz10PerKazeiJigyoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz10PerKazeiJigyoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz10PerKazeiJigyoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Shz10PerKazeiJigyoRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiJigyoRowChanged(Me, New T_Shz10PerKazeiJigyoRowChangeEvent(CType(e.Row,T_Shz10PerKazeiJigyoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Shz10PerKazeiJigyoRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiJigyoRowChanging(Me, New T_Shz10PerKazeiJigyoRowChangeEvent(CType(e.Row,T_Shz10PerKazeiJigyoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Shz10PerKazeiJigyoRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiJigyoRowDeleted(Me, New T_Shz10PerKazeiJigyoRowChangeEvent(CType(e.Row,T_Shz10PerKazeiJigyoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz10PerKazeiJigyoRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiJigyoRowDeleting(Me, New T_Shz10PerKazeiJigyoRowChangeEvent(CType(e.Row,T_Shz10PerKazeiJigyoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Shz10PerKazeiJigyoRow(ByVal row As T_Shz10PerKazeiJigyoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Shz10PerKazeiJigyoData = New Shz10PerKazeiJigyoData()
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
            attribute2.FixedValue = "T_Shz10PerKazeiJigyoDataTable"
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
    Partial Public Class T_Shz10PerKazeiJigyoRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz10PerKazeiJigyo As T_Shz10PerKazeiJigyoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz10PerKazeiJigyo = CType(Me.Table,T_Shz10PerKazeiJigyoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiJigyo.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableT_Shz10PerKazeiJigyo.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei1A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei1A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei1B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei1B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei1C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei1C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei1D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei1D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei1D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei1E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei1E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei1E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei1F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei1F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei1F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei1FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei2A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei2A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei2A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei2AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei3A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei3A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei3A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei3B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei3B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei3B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei3C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei3C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei3C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei3D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei3D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei3D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei3E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei3E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei3E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei3F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei3F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei3F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei4A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei4A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei4A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
