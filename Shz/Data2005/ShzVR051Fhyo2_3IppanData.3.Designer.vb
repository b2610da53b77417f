Option Strict Off
Option Explicit On

Partial Public Class ShzVR051Fhyo2_3IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051Fhyo2_3IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR051Fhyo2_3IppanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzVR051Fhyo2_3IppanData = New ShzVR051Fhyo2_3IppanData()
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
            attribute2.FixedValue = "T_ShzVR051Fhyo2_3IppanDataTable"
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
    Partial Public Class T_ShzVR051Fhyo2_3IppanRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzVR051Fhyo2_3Ippan As T_ShzVR051Fhyo2_3IppanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzVR051Fhyo2_3Ippan = CType(Me.Table,T_ShzVR051Fhyo2_3IppanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku1A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku1A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku1AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku1AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku1AKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku1B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku1B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku1BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku1BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku1BKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku1C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku1C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku1C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku2C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku2C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku2C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku3C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku3C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku3C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku4C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku4C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku4C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku5C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku5C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku5CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku5C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku6C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku6C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku6CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku6C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku7C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku7CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku7C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku7CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku7C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageRate() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.KazeiUriageRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.KazeiUriageRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageRate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.KazeiUriageRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'KazeiUriageRate' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.KazeiUriageRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageRateKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.KazeiUriageRateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.KazeiUriageRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageRateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.KazeiUriageRateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'KazeiUriageRateKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.KazeiUriageRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku9A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku9A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku9AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku9A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku9AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku9AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku9AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku9AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku9AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku9AKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku9AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku9B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku9B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku9B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_3Ippan.Fhyo2_3Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
