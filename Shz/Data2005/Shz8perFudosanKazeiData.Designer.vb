Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class Shz8perFudosanKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perFudosanKazeiDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz8perFudosanKazeiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnFudosanKazeiZeiTekiyoKbn = New Global.System.Data.DataColumn("FudosanKazeiZeiTekiyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazeiZeiTekiyoKbn)
            Me.columnFudosanKazei1A = New Global.System.Data.DataColumn("FudosanKazei1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei1A)
            Me.columnFudosanKazei1B = New Global.System.Data.DataColumn("FudosanKazei1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei1B)
            Me.columnFudosanKazei1C = New Global.System.Data.DataColumn("FudosanKazei1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei1C)
            Me.columnFudosanKazei1D = New Global.System.Data.DataColumn("FudosanKazei1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei1D)
            Me.columnFudosanKazei1E = New Global.System.Data.DataColumn("FudosanKazei1E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei1E)
            Me.columnFudosanKazei2A = New Global.System.Data.DataColumn("FudosanKazei2A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei2A)
            Me.columnFudosanKazei2B = New Global.System.Data.DataColumn("FudosanKazei2B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei2B)
            Me.columnFudosanKazei2C = New Global.System.Data.DataColumn("FudosanKazei2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei2C)
            Me.columnFudosanKazei2D = New Global.System.Data.DataColumn("FudosanKazei2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei2D)
            Me.columnFudosanKazei2E = New Global.System.Data.DataColumn("FudosanKazei2E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei2E)
            Me.columnFudosanKazeiName3 = New Global.System.Data.DataColumn("FudosanKazeiName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazeiName3)
            Me.columnFudosanKazei3A = New Global.System.Data.DataColumn("FudosanKazei3A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3A)
            Me.columnFudosanKazei3B = New Global.System.Data.DataColumn("FudosanKazei3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3B)
            Me.columnFudosanKazei3C = New Global.System.Data.DataColumn("FudosanKazei3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3C)
            Me.columnFudosanKazei3D = New Global.System.Data.DataColumn("FudosanKazei3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3D)
            Me.columnFudosanKazei3E = New Global.System.Data.DataColumn("FudosanKazei3E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3E)
            Me.columnFudosanKazei4A = New Global.System.Data.DataColumn("FudosanKazei4A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4A)
            Me.columnFudosanKazei4B = New Global.System.Data.DataColumn("FudosanKazei4B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4B)
            Me.columnFudosanKazei4C = New Global.System.Data.DataColumn("FudosanKazei4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4C)
            Me.columnFudosanKazei4D = New Global.System.Data.DataColumn("FudosanKazei4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4D)
            Me.columnFudosanKazei4E = New Global.System.Data.DataColumn("FudosanKazei4E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4E)
            Me.columnFudosanKazei5A = New Global.System.Data.DataColumn("FudosanKazei5A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5A)
            Me.columnFudosanKazei5B = New Global.System.Data.DataColumn("FudosanKazei5B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5B)
            Me.columnFudosanKazei5C = New Global.System.Data.DataColumn("FudosanKazei5C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5C)
            Me.columnFudosanKazei5D = New Global.System.Data.DataColumn("FudosanKazei5D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5D)
            Me.columnFudosanKazei5E = New Global.System.Data.DataColumn("FudosanKazei5E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5E)
            Me.columnFudosanKazei6A = New Global.System.Data.DataColumn("FudosanKazei6A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei6A)
            Me.columnFudosanKazei6B = New Global.System.Data.DataColumn("FudosanKazei6B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei6B)
            Me.columnFudosanKazei7A = New Global.System.Data.DataColumn("FudosanKazei7A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei7A)
            Me.columnFudosanKazei7C = New Global.System.Data.DataColumn("FudosanKazei7C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei7C)
            Me.columnFudosanKazei7D = New Global.System.Data.DataColumn("FudosanKazei7D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei7D)
            Me.columnFudosanKazei7E = New Global.System.Data.DataColumn("FudosanKazei7E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei7E)
            Me.columnFudosanKazei8A = New Global.System.Data.DataColumn("FudosanKazei8A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei8A)
            Me.columnFudosanKazei8B = New Global.System.Data.DataColumn("FudosanKazei8B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei8B)
            Me.columnFudosanKazei9A = New Global.System.Data.DataColumn("FudosanKazei9A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei9A)
            Me.columnFudosanKazei9B = New Global.System.Data.DataColumn("FudosanKazei9B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei9B)
            Me.columnFudosanKazei10A = New Global.System.Data.DataColumn("FudosanKazei10A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10A)
            Me.columnFudosanKazei10B = New Global.System.Data.DataColumn("FudosanKazei10B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10B)
            Me.columnFudosanKazei10C = New Global.System.Data.DataColumn("FudosanKazei10C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10C)
            Me.columnFudosanKazei10D = New Global.System.Data.DataColumn("FudosanKazei10D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10D)
            Me.columnFudosanKazei10E = New Global.System.Data.DataColumn("FudosanKazei10E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10E)
            Me.columnFudosanKazei11A = New Global.System.Data.DataColumn("FudosanKazei11A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11A)
            Me.columnFudosanKazei11B = New Global.System.Data.DataColumn("FudosanKazei11B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11B)
            Me.columnFudosanKazei11C = New Global.System.Data.DataColumn("FudosanKazei11C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11C)
            Me.columnFudosanKazei11D = New Global.System.Data.DataColumn("FudosanKazei11D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11D)
            Me.columnFudosanKazei11E = New Global.System.Data.DataColumn("FudosanKazei11E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11E)
            Me.columnFudosanKazeiName12 = New Global.System.Data.DataColumn("FudosanKazeiName12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazeiName12)
            Me.columnFudosanKazei12A = New Global.System.Data.DataColumn("FudosanKazei12A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12A)
            Me.columnFudosanKazei12B = New Global.System.Data.DataColumn("FudosanKazei12B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12B)
            Me.columnFudosanKazei12C = New Global.System.Data.DataColumn("FudosanKazei12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12C)
            Me.columnFudosanKazei12D = New Global.System.Data.DataColumn("FudosanKazei12D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12D)
            Me.columnFudosanKazei12E = New Global.System.Data.DataColumn("FudosanKazei12E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12E)
            Me.columnFudosanKazei13A = New Global.System.Data.DataColumn("FudosanKazei13A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13A)
            Me.columnFudosanKazei13B = New Global.System.Data.DataColumn("FudosanKazei13B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13B)
            Me.columnFudosanKazei13C = New Global.System.Data.DataColumn("FudosanKazei13C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13C)
            Me.columnFudosanKazei13D = New Global.System.Data.DataColumn("FudosanKazei13D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13D)
            Me.columnFudosanKazei13E = New Global.System.Data.DataColumn("FudosanKazei13E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13E)
            Me.columnFudosanKazei14A = New Global.System.Data.DataColumn("FudosanKazei14A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14A)
            Me.columnFudosanKazei14B = New Global.System.Data.DataColumn("FudosanKazei14B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14B)
            Me.columnFudosanKazei14C = New Global.System.Data.DataColumn("FudosanKazei14C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14C)
            Me.columnFudosanKazei14D = New Global.System.Data.DataColumn("FudosanKazei14D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14D)
            Me.columnFudosanKazei14E = New Global.System.Data.DataColumn("FudosanKazei14E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14E)
            Me.columnFudosanKazei15A = New Global.System.Data.DataColumn("FudosanKazei15A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei15A)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnJimushoID.MaxLength = 10
            Me.columnNaibuID.AllowDBNull = false
            Me.columnFudosanKazeiZeiTekiyoKbn.MaxLength = 1
            Me.columnFudosanKazeiName3.MaxLength = 16
            Me.columnFudosanKazeiName12.MaxLength = 16
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_Shz8perFudosanKazeiRow() As T_Shz8perFudosanKazeiRow
            Return CType(Me.NewRow,T_Shz8perFudosanKazeiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz8perFudosanKazeiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz8perFudosanKazeiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Shz8perFudosanKazeiRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Shz8perFudosanKazeiRowChanged(Me, New T_Shz8perFudosanKazeiRowChangeEvent(CType(e.Row,T_Shz8perFudosanKazeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Shz8perFudosanKazeiRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Shz8perFudosanKazeiRowChanging(Me, New T_Shz8perFudosanKazeiRowChangeEvent(CType(e.Row,T_Shz8perFudosanKazeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Shz8perFudosanKazeiRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Shz8perFudosanKazeiRowDeleted(Me, New T_Shz8perFudosanKazeiRowChangeEvent(CType(e.Row,T_Shz8perFudosanKazeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz8perFudosanKazeiRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz8perFudosanKazeiRowDeleting(Me, New T_Shz8perFudosanKazeiRowChangeEvent(CType(e.Row,T_Shz8perFudosanKazeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Shz8perFudosanKazeiRow(ByVal row As T_Shz8perFudosanKazeiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Shz8perFudosanKazeiData = New Shz8perFudosanKazeiData()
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
            attribute2.FixedValue = "T_Shz8perFudosanKazeiDataTable"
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
    Partial Public Class T_Shz8perFudosanKazeiRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz8perFudosanKazei As T_Shz8perFudosanKazeiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz8perFudosanKazei = CType(Me.Table,T_Shz8perFudosanKazeiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableT_Shz8perFudosanKazei.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableT_Shz8perFudosanKazei.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Property NFudosanKazeiZeiTekiyoKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazeiZeiTekiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazeiZeiTekiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property FudosanKazeiZeiTekiyoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazeiZeiTekiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazeiZeiTekiyoKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazeiZeiTekiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Property NFudosanKazei1A() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property FudosanKazei1A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Property NFudosanKazei1B() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property FudosanKazei1B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Property NFudosanKazei1C() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
