Option Strict Off
Option Explicit On

Partial Public Class ShzV272NogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272NogyoKazeiDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzV272NogyoKazeiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzV272NogyoKazeiRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ShzV272NogyoKazeiRowChanging(Me, New T_ShzV272NogyoKazeiRowChangeEvent(CType(e.Row,T_ShzV272NogyoKazeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzV272NogyoKazeiRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzV272NogyoKazeiRowDeleted(Me, New T_ShzV272NogyoKazeiRowChangeEvent(CType(e.Row,T_ShzV272NogyoKazeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzV272NogyoKazeiRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzV272NogyoKazeiRowDeleting(Me, New T_ShzV272NogyoKazeiRowChangeEvent(CType(e.Row,T_ShzV272NogyoKazeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzV272NogyoKazeiRow(ByVal row As T_ShzV272NogyoKazeiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzV272NogyoKazeiData = New ShzV272NogyoKazeiData()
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
            attribute2.FixedValue = "T_ShzV272NogyoKazeiDataTable"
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
    Partial Public Class T_ShzV272NogyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzV272NogyoKazei As T_ShzV272NogyoKazeiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzV272NogyoKazei = CType(Me.Table,T_ShzV272NogyoKazeiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272NogyoKazei.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzV272NogyoKazei.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei1A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei1A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei1B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei1C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei1C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2KajiA() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2KajiAColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei2KajiA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2KajiAColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2KajiA() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2KajiAColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2KajiAColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2KajiC() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2KajiCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei2KajiC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2KajiCColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2KajiC() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2KajiCColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2KajiCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2JigyoA() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoAColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei2JigyoA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoAColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2JigyoA() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoAColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoAColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2JigyoB() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoBColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei2JigyoB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoBColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2JigyoB() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoBColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoBColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2JigyoC() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei2JigyoC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoCColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei2JigyoC() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoCColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei2JigyoCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei3A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei3B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei3C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei3C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiMiseiC() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiMiseiCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazeiMiseiC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiMiseiCColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiMiseiC() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiMiseiCColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiMiseiCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei4A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei4B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei4BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei4C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei4CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei4C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei4CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei5A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
