Partial Public Class Shz10PerKazeiFudosanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiFudosanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerKazeiFudosanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Shz10PerKazeiFudosanData = New Shz10PerKazeiFudosanData()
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
            attribute2.FixedValue = "T_Shz10PerKazeiFudosanDataTable"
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
    Partial Public Class T_Shz10PerKazeiFudosanRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz10PerKazeiFudosan As T_Shz10PerKazeiFudosanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz10PerKazeiFudosan = CType(Me.Table,T_Shz10PerKazeiFudosanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiFudosan.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_Shz10PerKazeiFudosan.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei1A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei1A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei1B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei1C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei1C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei1D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei1D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei1D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei1E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei1E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei1E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei1F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei1F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei1F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei2A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei2A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei2B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei2B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei2C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei2C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei2D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei2D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei2E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei2E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei2F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei2F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazeiName3() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazeiName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazeiName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazeiName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazeiName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazeiName3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazeiName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei3A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei3A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei3B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei3B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei3C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei3C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei3D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei3D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3EColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
