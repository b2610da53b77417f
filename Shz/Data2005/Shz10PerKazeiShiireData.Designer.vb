Partial Public Class Shz10PerKazeiShiireData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T_Shz10PerKazeiShiireDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerKazeiShiireRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKazeiShiireKingaku1 = New Global.System.Data.DataColumn("KazeiShiireKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku1)
            Me.columnKazeiShiireKingaku1D = New Global.System.Data.DataColumn("KazeiShiireKingaku1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku1D)
            Me.columnKazeiShiireKingaku1DKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku1DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku1DKbn)
            Me.columnKazeiShiireKingaku1E = New Global.System.Data.DataColumn("KazeiShiireKingaku1E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku1E)
            Me.columnKazeiShiireKingaku1EKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku1EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku1EKbn)
            Me.columnKazeiShiireKingaku1F = New Global.System.Data.DataColumn("KazeiShiireKingaku1F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku1F)
            Me.columnKazeiShiireKingaku1FKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku1FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku1FKbn)
            Me.columnKazeiShiireKingaku2 = New Global.System.Data.DataColumn("KazeiShiireKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku2)
            Me.columnKazeiShiireKingaku2D = New Global.System.Data.DataColumn("KazeiShiireKingaku2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku2D)
            Me.columnKazeiShiireKingaku2DKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku2DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku2DKbn)
            Me.columnKazeiShiireKingaku2E = New Global.System.Data.DataColumn("KazeiShiireKingaku2E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku2E)
            Me.columnKazeiShiireKingaku2EKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku2EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku2EKbn)
            Me.columnKazeiShiireKingaku2F = New Global.System.Data.DataColumn("KazeiShiireKingaku2F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku2F)
            Me.columnKazeiShiireKingaku2FKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku2FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku2FKbn)
            Me.columnKazeiShiireKingaku3 = New Global.System.Data.DataColumn("KazeiShiireKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku3)
            Me.columnKazeiShiireKingaku3D = New Global.System.Data.DataColumn("KazeiShiireKingaku3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku3D)
            Me.columnKazeiShiireKingaku3DKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku3DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku3DKbn)
            Me.columnKazeiShiireKingaku3E = New Global.System.Data.DataColumn("KazeiShiireKingaku3E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku3E)
            Me.columnKazeiShiireKingaku3EKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku3EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku3EKbn)
            Me.columnKazeiShiireKingaku3F = New Global.System.Data.DataColumn("KazeiShiireKingaku3F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku3F)
            Me.columnKazeiShiireKingaku3FKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku3FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku3FKbn)
            Me.columnKazeiShiireShotokuName = New Global.System.Data.DataColumn("KazeiShiireShotokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireShotokuName)
            Me.columnKazeiShiireKingaku4 = New Global.System.Data.DataColumn("KazeiShiireKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku4)
            Me.columnKazeiShiireKingaku4D = New Global.System.Data.DataColumn("KazeiShiireKingaku4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku4D)
            Me.columnKazeiShiireKingaku4E = New Global.System.Data.DataColumn("KazeiShiireKingaku4E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku4E)
            Me.columnKazeiShiireKingaku4F = New Global.System.Data.DataColumn("KazeiShiireKingaku4F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku4F)
            Me.columnKazeiShiireKingaku4FKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku4FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku4FKbn)
            Me.columnKazeiShiireKingaku5 = New Global.System.Data.DataColumn("KazeiShiireKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku5)
            Me.columnKazeiShiireKingaku5D = New Global.System.Data.DataColumn("KazeiShiireKingaku5D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku5D)
            Me.columnKazeiShiireKingaku5E = New Global.System.Data.DataColumn("KazeiShiireKingaku5E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku5E)
            Me.columnKazeiShiireKingaku5F = New Global.System.Data.DataColumn("KazeiShiireKingaku5F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku5F)
            Me.columnKazeiShiireKingaku5FKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku5FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku5FKbn)
            Me.columnKazeiShiireKingaku6 = New Global.System.Data.DataColumn("KazeiShiireKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku6)
            Me.columnKazeiShiireKingaku6D = New Global.System.Data.DataColumn("KazeiShiireKingaku6D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku6D)
            Me.columnKazeiShiireKingaku6E = New Global.System.Data.DataColumn("KazeiShiireKingaku6E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku6E)
            Me.columnKazeiShiireKingaku6F = New Global.System.Data.DataColumn("KazeiShiireKingaku6F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku6F)
            Me.columnKazeiShiireKingaku7 = New Global.System.Data.DataColumn("KazeiShiireKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku7)
            Me.columnKazeiShiireKingaku7D = New Global.System.Data.DataColumn("KazeiShiireKingaku7D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku7D)
            Me.columnKazeiShiireKingaku7E = New Global.System.Data.DataColumn("KazeiShiireKingaku7E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku7E)
            Me.columnKazeiShiireKingaku7F = New Global.System.Data.DataColumn("KazeiShiireKingaku7F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku7F)
            Me.columnKazeiShiireKingaku7FKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku7FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku7FKbn)
            Me.columnKazeiShiireKingaku8 = New Global.System.Data.DataColumn("KazeiShiireKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku8)
            Me.columnKazeiShiireKingaku8D = New Global.System.Data.DataColumn("KazeiShiireKingaku8D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku8D)
            Me.columnKazeiShiireKingaku8E = New Global.System.Data.DataColumn("KazeiShiireKingaku8E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku8E)
            Me.columnKazeiShiireKingaku8F = New Global.System.Data.DataColumn("KazeiShiireKingaku8F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku8F)
            Me.columnKazeiShiireKingaku8FKbn = New Global.System.Data.DataColumn("KazeiShiireKingaku8FKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku8FKbn)
            Me.columnKazeiShiireKingaku9 = New Global.System.Data.DataColumn("KazeiShiireKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku9)
            Me.columnKazeiShiireKingaku9D = New Global.System.Data.DataColumn("KazeiShiireKingaku9D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku9D)
            Me.columnKazeiShiireKingaku9E = New Global.System.Data.DataColumn("KazeiShiireKingaku9E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku9E)
            Me.columnKazeiShiireKingaku9F = New Global.System.Data.DataColumn("KazeiShiireKingaku9F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku9F)
            Me.columnKazeiShiireKingaku10 = New Global.System.Data.DataColumn("KazeiShiireKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku10)
            Me.columnKazeiShiireKingaku10D = New Global.System.Data.DataColumn("KazeiShiireKingaku10D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku10D)
            Me.columnKazeiShiireKingaku10E = New Global.System.Data.DataColumn("KazeiShiireKingaku10E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku10E)
            Me.columnKazeiShiireKingaku10F = New Global.System.Data.DataColumn("KazeiShiireKingaku10F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku10F)
            Me.columnKazeiShiireKaribarai11 = New Global.System.Data.DataColumn("KazeiShiireKaribarai11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKaribarai11)
            Me.columnKazeiShiireZeikomi11 = New Global.System.Data.DataColumn("KazeiShiireZeikomi11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireZeikomi11)
            Me.columnKazeiShiireKingaku11 = New Global.System.Data.DataColumn("KazeiShiireKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku11)
            Me.columnKazeiShiireKaribarai12 = New Global.System.Data.DataColumn("KazeiShiireKaribarai12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKaribarai12)
            Me.columnKazeiShiireZeikomi12 = New Global.System.Data.DataColumn("KazeiShiireZeikomi12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireZeikomi12)
            Me.columnKazeiShiireKingaku12 = New Global.System.Data.DataColumn("KazeiShiireKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku12)
            Me.columnKazeiShiireKaribarai13 = New Global.System.Data.DataColumn("KazeiShiireKaribarai13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKaribarai13)
            Me.columnKazeiShiireZeikomi13 = New Global.System.Data.DataColumn("KazeiShiireZeikomi13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireZeikomi13)
            Me.columnKazeiShiireKingaku13 = New Global.System.Data.DataColumn("KazeiShiireKingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiireKingaku13)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, True))
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.CaseSensitive = True
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_Shz10PerKazeiShiireRow() As T_Shz10PerKazeiShiireRow
            Return CType(Me.NewRow,T_Shz10PerKazeiShiireRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz10PerKazeiShiireRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz10PerKazeiShiireRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Shz10PerKazeiShiireRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiShiireRowChanged(Me, New T_Shz10PerKazeiShiireRowChangeEvent(CType(e.Row,T_Shz10PerKazeiShiireRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Shz10PerKazeiShiireRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiShiireRowChanging(Me, New T_Shz10PerKazeiShiireRowChangeEvent(CType(e.Row,T_Shz10PerKazeiShiireRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Shz10PerKazeiShiireRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiShiireRowDeleted(Me, New T_Shz10PerKazeiShiireRowChangeEvent(CType(e.Row,T_Shz10PerKazeiShiireRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz10PerKazeiShiireRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerKazeiShiireRowDeleting(Me, New T_Shz10PerKazeiShiireRowChangeEvent(CType(e.Row,T_Shz10PerKazeiShiireRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Shz10PerKazeiShiireRow(ByVal row As T_Shz10PerKazeiShiireRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Shz10PerKazeiShiireData = New Shz10PerKazeiShiireData()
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
            attribute2.FixedValue = "T_Shz10PerKazeiShiireDataTable"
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
    Partial Public Class T_Shz10PerKazeiShiireRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz10PerKazeiShiire As T_Shz10PerKazeiShiireDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz10PerKazeiShiire = CType(Me.Table,T_Shz10PerKazeiShiireDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiShiire.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_Shz10PerKazeiShiire.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku1' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku1D() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku1D' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku1DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
