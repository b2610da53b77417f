Option Strict Off
Option Explicit On

Partial Public Class ShzVR060KazeiShiireData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiShiireDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR060KazeiShiireRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzVR060KazeiShiireRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzVR060KazeiShiireRowDeleting(Me, New T_ShzVR060KazeiShiireRowChangeEvent(CType(e.Row,T_ShzVR060KazeiShiireRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzVR060KazeiShiireRow(ByVal row As T_ShzVR060KazeiShiireRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzVR060KazeiShiireData = New ShzVR060KazeiShiireData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = Global.System.Xml.Schema.XmlSchema.Namespace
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
            attribute2.FixedValue = "T_ShzVR060KazeiShiireDataTable"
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
    Partial Public Class T_ShzVR060KazeiShiireRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzVR060KazeiShiire As T_ShzVR060KazeiShiireDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzVR060KazeiShiire = CType(Me.Table,T_ShzVR060KazeiShiireDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR060KazeiShiire.JimushoIDColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzVR060KazeiShiire.NaibuIDColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku1' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku1D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku1D' の値は DBNull"& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1DKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku1DKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1DKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku1DKbn' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku1E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku1E' の値は DBNull"& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1EKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku1EKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1EKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku1EKbn' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku1F() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku1F' の値は DBNull"& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1FKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku1FKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1FKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku1FKbn' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku1G() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1GColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku1G' の値は DBNull"& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1GKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1GKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1GKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku1GKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1GKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku1GKbn' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku1GKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku2' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku2D' の値は DBNull"& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2DKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2DKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2DKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku2DKbn' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku2E' の値は DBNull"& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2EKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2EKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2EKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku2EKbn' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2F() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku2F' の値は DBNull"& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku2FKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2FKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku2FKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2FKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiShiire' にある列 'KazeiShiireKingaku2FKbn' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiShiire.KazeiShiireKingaku2FKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
