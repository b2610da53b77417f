Option Strict Off
Option Explicit On

Partial Public Class Shz10PerKazeiUriageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiUriageDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerKazeiUriageRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKazeiUriageKingaku1 = New Global.System.Data.DataColumn("KazeiUriageKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1)
            Me.columnKazeiUriageKingaku1D = New Global.System.Data.DataColumn("KazeiUriageKingaku1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1D)
            Me.columnKazeiUriageKingaku1DKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku1DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1DKbn)
            Me.columnKazeiUriageKingaku1E = New Global.System.Data.DataColumn("KazeiUriageKingaku1E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1E)
            Me.columnKazeiUriageKingaku1EKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku1EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1EKbn)
            Me.columnKazeiUriageKingaku1F = New Global.System.Data.DataColumn("KazeiUriageKingaku1F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1F)
            Me.columnKazeiUriageKingaku1FKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku1FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku1FKbn)
            Me.columnKazeiUriageKingaku2 = New Global.System.Data.DataColumn("KazeiUriageKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2)
            Me.columnKazeiUriageKingaku2D = New Global.System.Data.DataColumn("KazeiUriageKingaku2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2D)
            Me.columnKazeiUriageKingaku2DKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku2DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2DKbn)
            Me.columnKazeiUriageKingaku2E = New Global.System.Data.DataColumn("KazeiUriageKingaku2E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2E)
            Me.columnKazeiUriageKingaku2EKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku2EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2EKbn)
            Me.columnKazeiUriageKingaku2F = New Global.System.Data.DataColumn("KazeiUriageKingaku2F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2F)
            Me.columnKazeiUriageKingaku2FKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku2FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku2FKbn)
            Me.columnKazeiUriageKingaku3 = New Global.System.Data.DataColumn("KazeiUriageKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3)
            Me.columnKazeiUriageKingaku3D = New Global.System.Data.DataColumn("KazeiUriageKingaku3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3D)
            Me.columnKazeiUriageKingaku3DKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku3DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3DKbn)
            Me.columnKazeiUriageKingaku3E = New Global.System.Data.DataColumn("KazeiUriageKingaku3E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3E)
            Me.columnKazeiUriageKingaku3EKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku3EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3EKbn)
            Me.columnKazeiUriageKingaku3F = New Global.System.Data.DataColumn("KazeiUriageKingaku3F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3F)
            Me.columnKazeiUriageKingaku3FKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku3FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku3FKbn)
            Me.columnKazeiUriageShotokuName = New Global.System.Data.DataColumn("KazeiUriageShotokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageShotokuName)
            Me.columnKazeiUriageKingaku4 = New Global.System.Data.DataColumn("KazeiUriageKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku4)
            Me.columnKazeiUriageKingaku4D = New Global.System.Data.DataColumn("KazeiUriageKingaku4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku4D)
            Me.columnKazeiUriageKingaku4E = New Global.System.Data.DataColumn("KazeiUriageKingaku4E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku4E)
            Me.columnKazeiUriageKingaku4F = New Global.System.Data.DataColumn("KazeiUriageKingaku4F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku4F)
            Me.columnKazeiUriageKingaku4FKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku4FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku4FKbn)
            Me.columnKazeiUriageKingaku5 = New Global.System.Data.DataColumn("KazeiUriageKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku5)
            Me.columnKazeiUriageKingaku5D = New Global.System.Data.DataColumn("KazeiUriageKingaku5D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku5D)
            Me.columnKazeiUriageKingaku5E = New Global.System.Data.DataColumn("KazeiUriageKingaku5E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku5E)
            Me.columnKazeiUriageKingaku5F = New Global.System.Data.DataColumn("KazeiUriageKingaku5F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku5F)
            Me.columnKazeiUriageKingaku5FKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku5FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku5FKbn)
            Me.columnKazeiUriageKingaku6 = New Global.System.Data.DataColumn("KazeiUriageKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku6)
            Me.columnKazeiUriageKingaku6D = New Global.System.Data.DataColumn("KazeiUriageKingaku6D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku6D)
            Me.columnKazeiUriageKingaku6E = New Global.System.Data.DataColumn("KazeiUriageKingaku6E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku6E)
            Me.columnKazeiUriageKingaku6F = New Global.System.Data.DataColumn("KazeiUriageKingaku6F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku6F)
            Me.columnKazeiUriageKingaku7 = New Global.System.Data.DataColumn("KazeiUriageKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku7)
            Me.columnKazeiUriageKingaku7D = New Global.System.Data.DataColumn("KazeiUriageKingaku7D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku7D)
            Me.columnKazeiUriageKingaku7E = New Global.System.Data.DataColumn("KazeiUriageKingaku7E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku7E)
            Me.columnKazeiUriageKingaku7F = New Global.System.Data.DataColumn("KazeiUriageKingaku7F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku7F)
            Me.columnKazeiUriageKingaku7FKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku7FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku7FKbn)
            Me.columnKazeiUriageKingaku8 = New Global.System.Data.DataColumn("KazeiUriageKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku8)
            Me.columnKazeiUriageKingaku8D = New Global.System.Data.DataColumn("KazeiUriageKingaku8D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku8D)
            Me.columnKazeiUriageKingaku8E = New Global.System.Data.DataColumn("KazeiUriageKingaku8E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku8E)
            Me.columnKazeiUriageKingaku8F = New Global.System.Data.DataColumn("KazeiUriageKingaku8F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku8F)
            Me.columnKazeiUriageKingaku8FKbn = New Global.System.Data.DataColumn("KazeiUriageKingaku8FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku8FKbn)
            Me.columnKazeiUriageKingaku9 = New Global.System.Data.DataColumn("KazeiUriageKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku9)
            Me.columnKazeiUriageKingaku9D = New Global.System.Data.DataColumn("KazeiUriageKingaku9D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku9D)
            Me.columnKazeiUriageKingaku9E = New Global.System.Data.DataColumn("KazeiUriageKingaku9E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku9E)
            Me.columnKazeiUriageKingaku9F = New Global.System.Data.DataColumn("KazeiUriageKingaku9F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku9F)
            Me.columnKazeiUriageKingaku10 = New Global.System.Data.DataColumn("KazeiUriageKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku10)
            Me.columnKazeiUriageKingaku10D = New Global.System.Data.DataColumn("KazeiUriageKingaku10D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku10D)
            Me.columnKazeiUriageKingaku10E = New Global.System.Data.DataColumn("KazeiUriageKingaku10E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku10E)
            Me.columnKazeiUriageKingaku10F = New Global.System.Data.DataColumn("KazeiUriageKingaku10F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku10F)
            Me.columnKazeiUriageKariuke11 = New Global.System.Data.DataColumn("KazeiUriageKariuke11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKariuke11)
            Me.columnKazeiUriageZeikomi11 = New Global.System.Data.DataColumn("KazeiUriageZeikomi11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageZeikomi11)
            Me.columnKazeiUriageKingaku11 = New Global.System.Data.DataColumn("KazeiUriageKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku11)
            Me.columnKazeiUriageKariuke12 = New Global.System.Data.DataColumn("KazeiUriageKariuke12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKariuke12)
            Me.columnKazeiUriageZeikomi12 = New Global.System.Data.DataColumn("KazeiUriageZeikomi12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageZeikomi12)
            Me.columnKazeiUriageKingaku12 = New Global.System.Data.DataColumn("KazeiUriageKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku12)
            Me.columnKazeiUriageKariuke13 = New Global.System.Data.DataColumn("KazeiUriageKariuke13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKariuke13)
            Me.columnKazeiUriageZeikomi13 = New Global.System.Data.DataColumn("KazeiUriageZeikomi13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageZeikomi13)
            Me.columnKazeiUriageKingaku13 = New Global.System.Data.DataColumn("KazeiUriageKingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageKingaku13)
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
        Public Function NewT_Shz10PerKazeiUriageRow() As T_Shz10PerKazeiUriageRow
            Return CType(Me.NewRow,T_Shz10PerKazeiUriageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz10PerKazeiUriageRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz10PerKazeiUriageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Shz10PerKazeiUriageRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiUriageRowChanged(Me, New T_Shz10PerKazeiUriageRowChangeEvent(CType(e.Row,T_Shz10PerKazeiUriageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Shz10PerKazeiUriageRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiUriageRowChanging(Me, New T_Shz10PerKazeiUriageRowChangeEvent(CType(e.Row,T_Shz10PerKazeiUriageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Shz10PerKazeiUriageRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiUriageRowDeleted(Me, New T_Shz10PerKazeiUriageRowChangeEvent(CType(e.Row,T_Shz10PerKazeiUriageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz10PerKazeiUriageRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiUriageRowDeleting(Me, New T_Shz10PerKazeiUriageRowChangeEvent(CType(e.Row,T_Shz10PerKazeiUriageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Shz10PerKazeiUriageRow(ByVal row As T_Shz10PerKazeiUriageRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Shz10PerKazeiUriageData = New Shz10PerKazeiUriageData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "T_Shz10PerKazeiUriageDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class T_Shz10PerKazeiUriageRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz10PerKazeiUriage As T_Shz10PerKazeiUriageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz10PerKazeiUriage = CType(Me.Table,T_Shz10PerKazeiUriageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiUriage.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableT_Shz10PerKazeiUriage.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku1() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageKingaku1D() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku1D' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku1DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
