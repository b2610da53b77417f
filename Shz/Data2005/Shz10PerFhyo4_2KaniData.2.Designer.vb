Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo4_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo4_2KaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerFhyo4_2KaniRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz10PerFhyo4_2KaniRowDeleting As T_Shz10PerFhyo4_2KaniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz10PerFhyo4_2KaniRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo4_2KaniRowDeleting(Me, New T_Shz10PerFhyo4_2KaniRowChangeEvent(CType(e.Row,T_Shz10PerFhyo4_2KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Shz10PerFhyo4_2KaniRow(ByVal row As T_Shz10PerFhyo4_2KaniRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Shz10PerFhyo4_2KaniData = New Shz10PerFhyo4_2KaniData()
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
            attribute2.FixedValue = "T_Shz10PerFhyo4_2KaniDataTable"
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
    Partial Public Class T_Shz10PerFhyo4_2KaniRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz10PerFhyo4_2Kani As T_Shz10PerFhyo4_2KaniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz10PerFhyo4_2Kani = CType(Me.Table,T_Shz10PerFhyo4_2KaniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo4_2Kani.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_Shz10PerFhyo4_2Kani.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku1A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku1AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku1B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku1BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku1C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku1CKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku1X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1_1A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1_1A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku1_1A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1_1B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1_1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku1_1B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1_1C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1_1C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku1_1C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1_1CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1_1CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku1_1CKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1_1X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1_1X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku1_1X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku1_1XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku2A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku2A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku2A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku2B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku2B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku2B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku2C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku2C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku2C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
