Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR030Fhyo5_3KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR030Fhyo5_3KaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR030Fhyo5_3KaniRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_ShzVR030Fhyo5_3KaniRow() As T_ShzVR030Fhyo5_3KaniRow
            Return CType(Me.NewRow,T_ShzVR030Fhyo5_3KaniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzVR030Fhyo5_3KaniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzVR030Fhyo5_3KaniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ShzVR030Fhyo5_3KaniRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ShzVR030Fhyo5_3KaniRowChanged(Me, New T_ShzVR030Fhyo5_3KaniRowChangeEvent(CType(e.Row,T_ShzVR030Fhyo5_3KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzVR030Fhyo5_3KaniRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ShzVR030Fhyo5_3KaniRowChanging(Me, New T_ShzVR030Fhyo5_3KaniRowChangeEvent(CType(e.Row,T_ShzVR030Fhyo5_3KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzVR030Fhyo5_3KaniRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzVR030Fhyo5_3KaniRowDeleted(Me, New T_ShzVR030Fhyo5_3KaniRowChangeEvent(CType(e.Row,T_ShzVR030Fhyo5_3KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzVR030Fhyo5_3KaniRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzVR030Fhyo5_3KaniRowDeleting(Me, New T_ShzVR030Fhyo5_3KaniRowChangeEvent(CType(e.Row,T_ShzVR030Fhyo5_3KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzVR030Fhyo5_3KaniRow(ByVal row As T_ShzVR030Fhyo5_3KaniRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzVR030Fhyo5_3KaniData = New ShzVR030Fhyo5_3KaniData()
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
            attribute2.FixedValue = "T_ShzVR030Fhyo5_3KaniDataTable"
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
    Partial Public Class T_ShzVR030Fhyo5_3KaniRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzVR030Fhyo5_3Kani As T_ShzVR030Fhyo5_3KaniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzVR030Fhyo5_3Kani = CType(Me.Table,T_ShzVR030Fhyo5_3KaniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NStr(Me(Me.tableT_ShzVR030Fhyo5_3Kani.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NInt(Me(Me.tableT_ShzVR030Fhyo5_3Kani.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku1A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku1A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku1A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku1AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku1AKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku1AKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku1B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku1B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku1B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku1BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku1BKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku1BKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku1C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku1C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku1C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku2A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku2A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku2A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku2B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku2B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku2B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku2C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku2C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku2C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku3A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku3A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku3A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku3B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku3B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku3B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku3C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku3C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku3C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku4A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku4A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku4A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku4B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
