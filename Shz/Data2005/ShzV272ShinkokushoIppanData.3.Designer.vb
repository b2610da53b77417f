Partial Public Class ShzV272ShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_ShzV272ShinkokushoIppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzV272ShinkokushoIppanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzV272ShinkokushoIppanData = New ShzV272ShinkokushoIppanData()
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
            attribute2.FixedValue = "T_ShzV272ShinkokushoIppanDataTable"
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
    Partial Public Class T_ShzV272ShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzV272ShinkokushoIppan As T_ShzV272ShinkokushoIppanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzV272ShinkokushoIppan = CType(Me.Table,T_ShzV272ShinkokushoIppanDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NNaibuID() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.NaibuIDColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.NaibuIDColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NaibuID() As Integer
			Get
				Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzV272ShinkokushoIppan.NaibuIDColumn.ColumnName))
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.NaibuIDColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NShinkokushoSofuKbn() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property ShinkokushoSofuKbn() As Boolean
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ShinkokushoSofuKbn' の値は DBNull で"& _ 
							"す。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NShokan() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.ShokanColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.ShokanColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property Shokan() As String
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.ShokanColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'Shokan' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.ShokanColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NYohi() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.YohiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.YohiColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property Yohi() As String
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.YohiColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'Yohi' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.YohiColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZeimuShochoName() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.ZeimuShochoNameColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.ZeimuShochoNameColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property ZeimuShochoName() As String
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.ZeimuShochoNameColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ZeimuShochoName' の値は DBNull で"& _ 
							"す。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.ZeimuShochoNameColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCode(),  _
		 Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZeimuShochoNameKbn() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property ZeimuShochoNameKbn() As Boolean
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ZeimuShochoNameKbn' の値は DBNull"& _ 
							" です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NNozeichiAddressInyoMotoKbn() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NozeichiAddressInyoMotoKbn() As String
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'NozeichiAddressInyoMotoKbn' の値"& _ 
							"は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NNozeichiAddress1() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddress1Column.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddress1Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NozeichiAddress1() As String
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddress1Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'NozeichiAddress1' の値は DBNull "& _ 
							"です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddress1Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NNozeichiAddress2() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddress2Column.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddress2Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NozeichiAddress2() As String
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddress2Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'NozeichiAddress2' の値は DBNull "& _ 
							"です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddress2Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NNozeichiAddressKbn() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NozeichiAddressKbn() As Boolean
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'NozeichiAddressKbn' の値は DBNul"& _ 
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NNozeichiTel() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiTelColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiTelColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NozeichiTel() As String
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiTelColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'NozeichiTel' の値は DBNull です。"& _ 
							"", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiTelColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NNozeichiTelKbn() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiTelKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiTelKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NozeichiTelKbn() As Boolean
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiTelKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'NozeichiTelKbn' の値は DBNull で"& _ 
							"す。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.NozeichiTelKbnColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NYagoFurigana() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.YagoFuriganaColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.YagoFuriganaColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property YagoFurigana() As String
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.YagoFuriganaColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'YagoFurigana' の値は DBNull "& _ 
							"です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.YagoFuriganaColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NYagoFuriganaKbn() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property YagoFuriganaKbn() As Boolean
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'YagoFuriganaKbn' の値は DBNull で"& _ 
							"す。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NYago() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.YagoColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.YagoColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property Yago() As String
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.YagoColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'Yago' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.YagoColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NYagoKbn() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.YagoKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.YagoKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property YagoKbn() As Boolean
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.YagoKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'YagoKbn' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.YagoKbnColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NDaihyoshaFurigana() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property DaihyoshaFurigana() As String
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'DaihyoshaFurigana' の値は DBNull "& _ 
							"です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NDaihyoshaFuriganaKbn() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property DaihyoshaFuriganaKbn() As Boolean
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'DaihyoshaFuriganaKbn' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NDaihyoshaName() As Object
			Get
				Return Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaNameColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzV272ShinkokushoIppan.DaihyoshaNameColumn.ColumnName) = value
			End Set
		End Property
		
    End Class
    
End Class
