Partial Public Class Shz10PerFhyo2_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo2_1IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerFhyo2_1IppanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Shz10PerFhyo2_1IppanData = New Shz10PerFhyo2_1IppanData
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
            attribute2.FixedValue = "T_Shz10PerFhyo2_1IppanDataTable"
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
    Partial Public Class T_Shz10PerFhyo2_1IppanRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz10PerFhyo2_1Ippan As T_Shz10PerFhyo2_1IppanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz10PerFhyo2_1Ippan = CType(Me.Table,T_Shz10PerFhyo2_1IppanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo2_1Ippan.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_Shz10PerFhyo2_1Ippan.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku1X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku1X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku1X' の値は DBNull "&
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku1D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku1D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku1D' の値は DBNull "&
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku1DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku1DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku1DKbn' の値は DBNull "&
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku1E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku1E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku1E' の値は DBNull "&
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku1EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku1EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku1EKbn' の値は DBNull "&
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku1F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku1F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku1F' の値は DBNull "&
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku1FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku2F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku2FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku2FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku2F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku2FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku2F' の値は DBNull "&
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku2FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku3F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku3FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku3FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku3F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku3FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku3F' の値は DBNull "&
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku3FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku4F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku4FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku4FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku4F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku4FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku4F' の値は DBNull "&
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku4FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku5F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku5FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku5FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku5F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku5FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku5F' の値は DBNull "&
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku5FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku6F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku6FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku6FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku6F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku6FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku6F' の値は DBNull "&
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku6FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku7F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku7FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku7FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku7F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku7FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku7F' の値は DBNull "&
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku7FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageRate() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.KazeiUriageRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.KazeiUriageRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageRate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.KazeiUriageRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'KazeiUriageRate' の値は DBNull で"&
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.KazeiUriageRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageRateKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.KazeiUriageRateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.KazeiUriageRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageRateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_1Ippan.KazeiUriageRateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'KazeiUriageRateKbn' の値は DBNu"&
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.KazeiUriageRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku9X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku9X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku9X' の値は DBNull "&
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku9D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku9D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku9D' の値は DBNull "&
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
