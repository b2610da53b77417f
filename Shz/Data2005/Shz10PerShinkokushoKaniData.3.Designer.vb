Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerShinkokushoKaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerShinkokushoKaniRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz10PerShinkokushoKaniRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerShinkokushoKaniRowDeleting(Me, New T_Shz10PerShinkokushoKaniRowChangeEvent(CType(e.Row,T_Shz10PerShinkokushoKaniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Shz10PerShinkokushoKaniRow(ByVal row As T_Shz10PerShinkokushoKaniRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Shz10PerShinkokushoKaniData = New Shz10PerShinkokushoKaniData()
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
            attribute2.FixedValue = "T_Shz10PerShinkokushoKaniDataTable"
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
    ''' Row class for table T_Shz10PerShinkokushoKani
    '''</summary>
    Partial Public Class T_Shz10PerShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz10PerShinkokushoKani As T_Shz10PerShinkokushoKaniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz10PerShinkokushoKani = CType(Me.Table,T_Shz10PerShinkokushoKaniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableT_Shz10PerShinkokushoKani.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokushoSofuKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokushoSofuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'ShinkokushoSofuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShokan() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.ShokanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ShokanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shokan() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.ShokanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'Shokan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ShokanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYohi() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.YohiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YohiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Yohi() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.YohiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'Yohi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YohiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeimuShochoName() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.ZeimuShochoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ZeimuShochoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeimuShochoName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.ZeimuShochoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'ZeimuShochoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ZeimuShochoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeimuShochoNameKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeimuShochoNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'ZeimuShochoNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddressInyoMotoKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddressInyoMotoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'NozeichiAddressInyoMotoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddress1() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddress1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddress1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddress1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'NozeichiAddress1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddress2() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddress2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddress2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddress2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'NozeichiAddress2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddressKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddressKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'NozeichiAddressKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTel() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiTelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTel() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiTelColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'NozeichiTel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiTelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'NozeichiTelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYagoFurigana() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.YagoFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YagoFurigana() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.YagoFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'YagoFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYagoFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.YagoFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YagoFuriganaKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.YagoFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'YagoFuriganaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYago() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.YagoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YagoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Yago() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.YagoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'Yago' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YagoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYagoKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.YagoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YagoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YagoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.YagoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'YagoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YagoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFurigana() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFurigana() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'DaihyoshaFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
