Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR051ShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051ShinkokushoKaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR051ShinkokushoKaniRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzVR051ShinkokushoKaniRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzVR051ShinkokushoKaniRowDeleted(Me, New T_ShzVR051ShinkokushoKaniRowChangeEvent(CType(e.Row,T_ShzVR051ShinkokushoKaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzVR051ShinkokushoKaniRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzVR051ShinkokushoKaniRowDeleting(Me, New T_ShzVR051ShinkokushoKaniRowChangeEvent(CType(e.Row,T_ShzVR051ShinkokushoKaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzVR051ShinkokushoKaniRow(ByVal row As T_ShzVR051ShinkokushoKaniRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzVR051ShinkokushoKaniData = New ShzVR051ShinkokushoKaniData()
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
            attribute2.FixedValue = "T_ShzVR051ShinkokushoKaniDataTable"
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
    Partial Public Class T_ShzVR051ShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzVR051ShinkokushoKani As T_ShzVR051ShinkokushoKaniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzVR051ShinkokushoKani = CType(Me.Table,T_ShzVR051ShinkokushoKaniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableT_ShzVR051ShinkokushoKani.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokushoSofuKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokushoSofuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'ShinkokushoSofuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShokan() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.ShokanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.ShokanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shokan() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.ShokanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'Shokan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.ShokanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYohi() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.YohiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.YohiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Yohi() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.YohiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'Yohi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.YohiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeimuShochoName() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.ZeimuShochoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.ZeimuShochoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeimuShochoName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.ZeimuShochoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'ZeimuShochoName' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.ZeimuShochoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeimuShochoNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeimuShochoNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'ZeimuShochoNameKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddressInyoMotoKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddressInyoMotoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'NozeichiAddressInyoMotoKbn' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddress1() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddress1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddress1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddress1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'NozeichiAddress1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddress2() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddress2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddress2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddress2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'NozeichiAddress2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddressKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddressKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'NozeichiAddressKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTel() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiTelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTel() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiTelColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'NozeichiTel' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiTelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'NozeichiTelKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYagoFurigana() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.YagoFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YagoFurigana() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.YagoFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'YagoFurigana' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYagoFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.YagoFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YagoFuriganaKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.YagoFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'YagoFuriganaKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYago() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.YagoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.YagoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Yago() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.YagoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'Yago' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.YagoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYagoKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.YagoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.YagoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YagoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.YagoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'YagoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.YagoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFurigana() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFurigana() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'DaihyoshaFurigana' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
