Partial Public Class ShzVR030Fhyo1_3IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR030Fhyo1_3IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR030Fhyo1_3IppanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnFhyo1_3Kingaku1A = New Global.System.Data.DataColumn("Fhyo1_3Kingaku1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku1A)
            Me.columnFhyo1_3Kingaku1AKbn = New Global.System.Data.DataColumn("Fhyo1_3Kingaku1AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku1AKbn)
            Me.columnFhyo1_3Kingaku1B = New Global.System.Data.DataColumn("Fhyo1_3Kingaku1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku1B)
            Me.columnFhyo1_3Kingaku1BKbn = New Global.System.Data.DataColumn("Fhyo1_3Kingaku1BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku1BKbn)
            Me.columnFhyo1_3Kingaku1C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku1C)
            Me.columnFhyo1_3Kingaku1_1A = New Global.System.Data.DataColumn("Fhyo1_3Kingaku1_1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku1_1A)
            Me.columnFhyo1_3Kingaku1_1AKbn = New Global.System.Data.DataColumn("Fhyo1_3Kingaku1_1AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku1_1AKbn)
            Me.columnFhyo1_3Kingaku1_1B = New Global.System.Data.DataColumn("Fhyo1_3Kingaku1_1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku1_1B)
            Me.columnFhyo1_3Kingaku1_1BKbn = New Global.System.Data.DataColumn("Fhyo1_3Kingaku1_1BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku1_1BKbn)
            Me.columnFhyo1_3Kingaku1_1C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku1_1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku1_1C)
            Me.columnFhyo1_3Kingaku1_2B = New Global.System.Data.DataColumn("Fhyo1_3Kingaku1_2B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku1_2B)
            Me.columnFhyo1_3Kingaku1_2BKbn = New Global.System.Data.DataColumn("Fhyo1_3Kingaku1_2BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku1_2BKbn)
            Me.columnFhyo1_3Kingaku1_2C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku1_2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku1_2C)
            Me.columnFhyo1_3Kingaku2A = New Global.System.Data.DataColumn("Fhyo1_3Kingaku2A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku2A)
            Me.columnFhyo1_3Kingaku2AKbn = New Global.System.Data.DataColumn("Fhyo1_3Kingaku2AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku2AKbn)
            Me.columnFhyo1_3Kingaku2B = New Global.System.Data.DataColumn("Fhyo1_3Kingaku2B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku2B)
            Me.columnFhyo1_3Kingaku2BKbn = New Global.System.Data.DataColumn("Fhyo1_3Kingaku2BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku2BKbn)
            Me.columnFhyo1_3Kingaku2C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku2C)
            Me.columnFhyo1_3Kingaku3A = New Global.System.Data.DataColumn("Fhyo1_3Kingaku3A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku3A)
            Me.columnFhyo1_3Kingaku3AKbn = New Global.System.Data.DataColumn("Fhyo1_3Kingaku3AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku3AKbn)
            Me.columnFhyo1_3Kingaku3B = New Global.System.Data.DataColumn("Fhyo1_3Kingaku3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku3B)
            Me.columnFhyo1_3Kingaku3BKbn = New Global.System.Data.DataColumn("Fhyo1_3Kingaku3BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku3BKbn)
            Me.columnFhyo1_3Kingaku3C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku3C)
            Me.columnFhyo1_3Kingaku4A = New Global.System.Data.DataColumn("Fhyo1_3Kingaku4A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku4A)
            Me.columnFhyo1_3Kingaku4AKbn = New Global.System.Data.DataColumn("Fhyo1_3Kingaku4AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku4AKbn)
            Me.columnFhyo1_3Kingaku4B = New Global.System.Data.DataColumn("Fhyo1_3Kingaku4B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku4B)
            Me.columnFhyo1_3Kingaku4BKbn = New Global.System.Data.DataColumn("Fhyo1_3Kingaku4BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku4BKbn)
            Me.columnFhyo1_3Kingaku4C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku4C)
            Me.columnFhyo1_3Kingaku5A = New Global.System.Data.DataColumn("Fhyo1_3Kingaku5A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku5A)
            Me.columnFhyo1_3Kingaku5AKbn = New Global.System.Data.DataColumn("Fhyo1_3Kingaku5AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku5AKbn)
            Me.columnFhyo1_3Kingaku5B = New Global.System.Data.DataColumn("Fhyo1_3Kingaku5B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku5B)
            Me.columnFhyo1_3Kingaku5BKbn = New Global.System.Data.DataColumn("Fhyo1_3Kingaku5BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku5BKbn)
            Me.columnFhyo1_3Kingaku5C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku5C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku5C)
            Me.columnFhyo1_3Kingaku5_1A = New Global.System.Data.DataColumn("Fhyo1_3Kingaku5_1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku5_1A)
            Me.columnFhyo1_3Kingaku5_1B = New Global.System.Data.DataColumn("Fhyo1_3Kingaku5_1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku5_1B)
            Me.columnFhyo1_3Kingaku5_1C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku5_1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku5_1C)
            Me.columnFhyo1_3Kingaku5_2B = New Global.System.Data.DataColumn("Fhyo1_3Kingaku5_2B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku5_2B)
            Me.columnFhyo1_3Kingaku5_2C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku5_2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku5_2C)
            Me.columnFhyo1_3Kingaku6A = New Global.System.Data.DataColumn("Fhyo1_3Kingaku6A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku6A)
            Me.columnFhyo1_3Kingaku6B = New Global.System.Data.DataColumn("Fhyo1_3Kingaku6B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku6B)
            Me.columnFhyo1_3Kingaku6C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku6C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku6C)
            Me.columnFhyo1_3Kingaku7A = New Global.System.Data.DataColumn("Fhyo1_3Kingaku7A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku7A)
            Me.columnFhyo1_3Kingaku7B = New Global.System.Data.DataColumn("Fhyo1_3Kingaku7B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku7B)
            Me.columnFhyo1_3Kingaku7C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku7C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku7C)
            Me.columnFhyo1_3Kingaku8C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku8C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku8C)
            Me.columnFhyo1_3Kingaku9C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku9C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku9C)
            Me.columnFhyo1_3Kingaku10C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku10C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku10C)
            Me.columnFhyo1_3Kingaku10CKbn = New Global.System.Data.DataColumn("Fhyo1_3Kingaku10CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku10CKbn)
            Me.columnFhyo1_3Kingaku11C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku11C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku11C)
            Me.columnFhyo1_3Kingaku11CKbn = New Global.System.Data.DataColumn("Fhyo1_3Kingaku11CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku11CKbn)
            Me.columnFhyo1_3Kingaku12C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku12C)
            Me.columnFhyo1_3Kingaku13C = New Global.System.Data.DataColumn("Fhyo1_3Kingaku13C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_3Kingaku13C)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_ShzVR030Fhyo1_3IppanRow() As T_ShzVR030Fhyo1_3IppanRow
            Return CType(Me.NewRow,T_ShzVR030Fhyo1_3IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzVR030Fhyo1_3IppanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzVR030Fhyo1_3IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_ShzVR030Fhyo1_3IppanRowChanged(Me, New T_ShzVR030Fhyo1_3IppanRowChangeEvent(CType(e.Row,T_ShzVR030Fhyo1_3IppanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_ShzVR030Fhyo1_3IppanRowChanging(Me, New T_ShzVR030Fhyo1_3IppanRowChangeEvent(CType(e.Row,T_ShzVR030Fhyo1_3IppanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_ShzVR030Fhyo1_3IppanRowDeleted(Me, New T_ShzVR030Fhyo1_3IppanRowChangeEvent(CType(e.Row,T_ShzVR030Fhyo1_3IppanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_ShzVR030Fhyo1_3IppanRowDeleting(Me, New T_ShzVR030Fhyo1_3IppanRowChangeEvent(CType(e.Row,T_ShzVR030Fhyo1_3IppanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzVR030Fhyo1_3IppanRow(ByVal row As T_ShzVR030Fhyo1_3IppanRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzVR030Fhyo1_3IppanData = New ShzVR030Fhyo1_3IppanData()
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
            attribute2.FixedValue = "T_ShzVR030Fhyo1_3IppanDataTable"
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
    Partial Public Class T_ShzVR030Fhyo1_3IppanRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzVR030Fhyo1_3Ippan As T_ShzVR030Fhyo1_3IppanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzVR030Fhyo1_3Ippan = CType(Me.Table,T_ShzVR030Fhyo1_3IppanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku1A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku1A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku1A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku1AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku1AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku1AKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_3Kingaku1B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_3Kingaku1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku1B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
