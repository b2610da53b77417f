Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz6ShuFhyo5KaniData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_Shz6ShuFhyo5KaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz6ShuFhyo5KaniRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_Shz6ShuFhyo5KaniRow() As T_Shz6ShuFhyo5KaniRow
            Return CType(Me.NewRow,T_Shz6ShuFhyo5KaniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz6ShuFhyo5KaniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz6ShuFhyo5KaniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Shz6ShuFhyo5KaniRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Shz6ShuFhyo5KaniRowChanged(Me, New T_Shz6ShuFhyo5KaniRowChangeEvent(CType(e.Row,T_Shz6ShuFhyo5KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Shz6ShuFhyo5KaniRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Shz6ShuFhyo5KaniRowChanging(Me, New T_Shz6ShuFhyo5KaniRowChangeEvent(CType(e.Row,T_Shz6ShuFhyo5KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Shz6ShuFhyo5KaniRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Shz6ShuFhyo5KaniRowDeleted(Me, New T_Shz6ShuFhyo5KaniRowChangeEvent(CType(e.Row,T_Shz6ShuFhyo5KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz6ShuFhyo5KaniRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz6ShuFhyo5KaniRowDeleting(Me, New T_Shz6ShuFhyo5KaniRowChangeEvent(CType(e.Row,T_Shz6ShuFhyo5KaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Shz6ShuFhyo5KaniRow(ByVal row As T_Shz6ShuFhyo5KaniRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Shz6ShuFhyo5KaniData = New Shz6ShuFhyo5KaniData()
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
            attribute2.FixedValue = "T_Shz6ShuFhyo5KaniDataTable"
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
    Partial Public Class T_Shz6ShuFhyo5KaniRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz6ShuFhyo5Kani As T_Shz6ShuFhyo5KaniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz6ShuFhyo5Kani = CType(Me.Table,T_Shz6ShuFhyo5KaniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get 
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get 
                Return NullReplace.NStr(Me(Me.tableT_Shz6ShuFhyo5Kani.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get 
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get 
                Return NullReplace.NInt(Me(Me.tableT_Shz6ShuFhyo5Kani.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Kingaku1() As Object
            Get 
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Kingaku1() As Decimal
            Get 
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Kingaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Kingaku1Kbn() As Object
            Get 
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Kingaku1Kbn() As Boolean
            Get 
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Kingaku1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Kingaku2() As Object
            Get 
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Kingaku2() As Decimal
            Get 
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Kingaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Kingaku3() As Object
            Get 
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Kingaku3() As Decimal
            Get 
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Kingaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Kingaku4() As Object
            Get 
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Kingaku4() As Decimal
            Get 
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Kingaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Kingaku5() As Object
            Get 
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Kingaku5() As Decimal
            Get 
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Kingaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5KazeiUriage6() As Object
            Get 
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5KazeiUriage6() As Decimal
            Get 
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5KazeiUriage6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5KazeiUriage6Kbn() As Object
            Get 
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage6KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage6KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5KazeiUriage6Kbn() As Boolean
            Get 
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage6KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5KazeiUriage6Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage6KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5KazeiUriage7() As Object
            Get 
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5KazeiUriage7() As Decimal
            Get 
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5KazeiUriage7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5UriageRate7() As Object
            Get 
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5UriageRate7() As Decimal
            Get 
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5UriageRate7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5UriageRate7Kbn() As Object
            Get 
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate7KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate7KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5UriageRate7Kbn() As Boolean
            Get 
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate7KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5UriageRate7Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate7KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5KazeiUriage8() As Object
            Get 
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5KazeiUriage8() As Decimal
            Get 
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5KazeiUriage8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5UriageRate8() As Object
            Get 
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5UriageRate8() As Decimal
            Get 
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5UriageRate8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5UriageRate8Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate8KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate8KbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
