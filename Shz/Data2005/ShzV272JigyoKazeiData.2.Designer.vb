Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Partial Public Class ShzV272JigyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272JigyoKazeiDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzV272JigyoKazeiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzV272JigyoKazeiData = New ShzV272JigyoKazeiData()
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
            attribute2.FixedValue = "T_ShzV272JigyoKazeiDataTable"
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
    Partial Public Class T_ShzV272JigyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzV272JigyoKazei As T_ShzV272JigyoKazeiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzV272JigyoKazei = CType(Me.Table,T_ShzV272JigyoKazeiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NStr(Me(Me.tableT_ShzV272JigyoKazei.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NInt(Me(Me.tableT_ShzV272JigyoKazei.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei1A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei1A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei1B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei1B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei1C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei1C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei2A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei2A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei2A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei2AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei3A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei3A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei3A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei3B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei3B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei3B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei3C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei3C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei3C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei4A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei4A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei4A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei5A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei5A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei5A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei6A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei6A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei6A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei7A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei7A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei7AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei7A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei8A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei8AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei8A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei8B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei8BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei8B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei8C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei8CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei8C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei9A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei9AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei9A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei9B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei9B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei9C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei9CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei9C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei10A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei10AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei10A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei10AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei10A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
