Option Strict Off
Option Explicit On

Partial Public Class ShzV272Fhyo1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272Fhyo1IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzV272Fhyo1IppanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnFhyo1Kingaku1A = New Global.System.Data.DataColumn("Fhyo1Kingaku1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1A)
            Me.columnFhyo1Kingaku1AKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku1AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1AKbn)
            Me.columnFhyo1Kingaku1B = New Global.System.Data.DataColumn("Fhyo1Kingaku1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1B)
            Me.columnFhyo1Kingaku1BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku1BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1BKbn)
            Me.columnFhyo1Kingaku1C = New Global.System.Data.DataColumn("Fhyo1Kingaku1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1C)
            Me.columnFhyo1Kingaku1CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku1CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1CKbn)
            Me.columnFhyo1Kingaku1D = New Global.System.Data.DataColumn("Fhyo1Kingaku1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1D)
            Me.columnFhyo1Kingaku1_1A = New Global.System.Data.DataColumn("Fhyo1Kingaku1_1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_1A)
            Me.columnFhyo1Kingaku1_1AKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku1_1AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_1AKbn)
            Me.columnFhyo1Kingaku1_1B = New Global.System.Data.DataColumn("Fhyo1Kingaku1_1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_1B)
            Me.columnFhyo1Kingaku1_1BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku1_1BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_1BKbn)
            Me.columnFhyo1Kingaku1_1C = New Global.System.Data.DataColumn("Fhyo1Kingaku1_1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_1C)
            Me.columnFhyo1Kingaku1_1CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku1_1CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_1CKbn)
            Me.columnFhyo1Kingaku1_1D = New Global.System.Data.DataColumn("Fhyo1Kingaku1_1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_1D)
            Me.columnFhyo1Kingaku1_2C = New Global.System.Data.DataColumn("Fhyo1Kingaku1_2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_2C)
            Me.columnFhyo1Kingaku1_2CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku1_2CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_2CKbn)
            Me.columnFhyo1Kingaku1_2D = New Global.System.Data.DataColumn("Fhyo1Kingaku1_2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku1_2D)
            Me.columnFhyo1Kingaku2A = New Global.System.Data.DataColumn("Fhyo1Kingaku2A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku2A)
            Me.columnFhyo1Kingaku2AKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku2AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku2AKbn)
            Me.columnFhyo1Kingaku2B = New Global.System.Data.DataColumn("Fhyo1Kingaku2B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku2B)
            Me.columnFhyo1Kingaku2BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku2BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku2BKbn)
            Me.columnFhyo1Kingaku2C = New Global.System.Data.DataColumn("Fhyo1Kingaku2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku2C)
            Me.columnFhyo1Kingaku2CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku2CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku2CKbn)
            Me.columnFhyo1Kingaku2D = New Global.System.Data.DataColumn("Fhyo1Kingaku2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku2D)
            Me.columnFhyo1Kingaku3A = New Global.System.Data.DataColumn("Fhyo1Kingaku3A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku3A)
            Me.columnFhyo1Kingaku3AKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku3AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku3AKbn)
            Me.columnFhyo1Kingaku3B = New Global.System.Data.DataColumn("Fhyo1Kingaku3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku3B)
            Me.columnFhyo1Kingaku3BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku3BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku3BKbn)
            Me.columnFhyo1Kingaku3C = New Global.System.Data.DataColumn("Fhyo1Kingaku3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku3C)
            Me.columnFhyo1Kingaku3CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku3CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku3CKbn)
            Me.columnFhyo1Kingaku3D = New Global.System.Data.DataColumn("Fhyo1Kingaku3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku3D)
            Me.columnFhyo1Kingaku4A = New Global.System.Data.DataColumn("Fhyo1Kingaku4A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku4A)
            Me.columnFhyo1Kingaku4AKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku4AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku4AKbn)
            Me.columnFhyo1Kingaku4B = New Global.System.Data.DataColumn("Fhyo1Kingaku4B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku4B)
            Me.columnFhyo1Kingaku4BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku4BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku4BKbn)
            Me.columnFhyo1Kingaku4C = New Global.System.Data.DataColumn("Fhyo1Kingaku4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku4C)
            Me.columnFhyo1Kingaku4CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku4CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku4CKbn)
            Me.columnFhyo1Kingaku4D = New Global.System.Data.DataColumn("Fhyo1Kingaku4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku4D)
            Me.columnFhyo1Kingaku5A = New Global.System.Data.DataColumn("Fhyo1Kingaku5A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5A)
            Me.columnFhyo1Kingaku5AKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku5AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5AKbn)
            Me.columnFhyo1Kingaku5B = New Global.System.Data.DataColumn("Fhyo1Kingaku5B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5B)
            Me.columnFhyo1Kingaku5BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku5BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5BKbn)
            Me.columnFhyo1Kingaku5C = New Global.System.Data.DataColumn("Fhyo1Kingaku5C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5C)
            Me.columnFhyo1Kingaku5CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku5CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5CKbn)
            Me.columnFhyo1Kingaku5D = New Global.System.Data.DataColumn("Fhyo1Kingaku5D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5D)
            Me.columnFhyo1Kingaku5_1A = New Global.System.Data.DataColumn("Fhyo1Kingaku5_1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5_1A)
            Me.columnFhyo1Kingaku5_1B = New Global.System.Data.DataColumn("Fhyo1Kingaku5_1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5_1B)
            Me.columnFhyo1Kingaku5_1C = New Global.System.Data.DataColumn("Fhyo1Kingaku5_1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5_1C)
            Me.columnFhyo1Kingaku5_1D = New Global.System.Data.DataColumn("Fhyo1Kingaku5_1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5_1D)
            Me.columnFhyo1Kingaku5_2C = New Global.System.Data.DataColumn("Fhyo1Kingaku5_2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5_2C)
            Me.columnFhyo1Kingaku5_2D = New Global.System.Data.DataColumn("Fhyo1Kingaku5_2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku5_2D)
            Me.columnFhyo1Kingaku6A = New Global.System.Data.DataColumn("Fhyo1Kingaku6A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku6A)
            Me.columnFhyo1Kingaku6B = New Global.System.Data.DataColumn("Fhyo1Kingaku6B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku6B)
            Me.columnFhyo1Kingaku6C = New Global.System.Data.DataColumn("Fhyo1Kingaku6C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku6C)
            Me.columnFhyo1Kingaku6D = New Global.System.Data.DataColumn("Fhyo1Kingaku6D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku6D)
            Me.columnFhyo1Kingaku7A = New Global.System.Data.DataColumn("Fhyo1Kingaku7A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku7A)
            Me.columnFhyo1Kingaku7B = New Global.System.Data.DataColumn("Fhyo1Kingaku7B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku7B)
            Me.columnFhyo1Kingaku7C = New Global.System.Data.DataColumn("Fhyo1Kingaku7C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku7C)
            Me.columnFhyo1Kingaku7D = New Global.System.Data.DataColumn("Fhyo1Kingaku7D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku7D)
            Me.columnFhyo1Kingaku8A = New Global.System.Data.DataColumn("Fhyo1Kingaku8A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku8A)
            Me.columnFhyo1Kingaku8B = New Global.System.Data.DataColumn("Fhyo1Kingaku8B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku8B)
            Me.columnFhyo1Kingaku8C = New Global.System.Data.DataColumn("Fhyo1Kingaku8C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku8C)
            Me.columnFhyo1Kingaku8D = New Global.System.Data.DataColumn("Fhyo1Kingaku8D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku8D)
            Me.columnFhyo1Kingaku9A = New Global.System.Data.DataColumn("Fhyo1Kingaku9A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku9A)
            Me.columnFhyo1Kingaku9B = New Global.System.Data.DataColumn("Fhyo1Kingaku9B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku9B)
            Me.columnFhyo1Kingaku9C = New Global.System.Data.DataColumn("Fhyo1Kingaku9C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku9C)
            Me.columnFhyo1Kingaku9D = New Global.System.Data.DataColumn("Fhyo1Kingaku9D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku9D)
            Me.columnFhyo1Kingaku10D = New Global.System.Data.DataColumn("Fhyo1Kingaku10D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku10D)
            Me.columnFhyo1Kingaku11B = New Global.System.Data.DataColumn("Fhyo1Kingaku11B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku11B)
            Me.columnFhyo1Kingaku11BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku11BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku11BKbn)
            Me.columnFhyo1Kingaku11C = New Global.System.Data.DataColumn("Fhyo1Kingaku11C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku11C)
            Me.columnFhyo1Kingaku11CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku11CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku11CKbn)
            Me.columnFhyo1Kingaku11D = New Global.System.Data.DataColumn("Fhyo1Kingaku11D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku11D)
            Me.columnFhyo1Kingaku12B = New Global.System.Data.DataColumn("Fhyo1Kingaku12B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku12B)
            Me.columnFhyo1Kingaku12BKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku12BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku12BKbn)
            Me.columnFhyo1Kingaku12C = New Global.System.Data.DataColumn("Fhyo1Kingaku12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku12C)
            Me.columnFhyo1Kingaku12CKbn = New Global.System.Data.DataColumn("Fhyo1Kingaku12CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku12CKbn)
            Me.columnFhyo1Kingaku12D = New Global.System.Data.DataColumn("Fhyo1Kingaku12D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku12D)
            Me.columnFhyo1Kingaku13D = New Global.System.Data.DataColumn("Fhyo1Kingaku13D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku13D)
            Me.columnFhyo1Kingaku14B = New Global.System.Data.DataColumn("Fhyo1Kingaku14B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku14B)
            Me.columnFhyo1Kingaku14C = New Global.System.Data.DataColumn("Fhyo1Kingaku14C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku14C)
            Me.columnFhyo1Kingaku14D = New Global.System.Data.DataColumn("Fhyo1Kingaku14D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku14D)
            Me.columnFhyo1Kingaku15B = New Global.System.Data.DataColumn("Fhyo1Kingaku15B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku15B)
            Me.columnFhyo1Kingaku15C = New Global.System.Data.DataColumn("Fhyo1Kingaku15C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku15C)
            Me.columnFhyo1Kingaku15D = New Global.System.Data.DataColumn("Fhyo1Kingaku15D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku15D)
            Me.columnFhyo1Kingaku16D = New Global.System.Data.DataColumn("Fhyo1Kingaku16D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1Kingaku16D)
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
        Public Function NewT_ShzV272Fhyo1IppanRow() As T_ShzV272Fhyo1IppanRow
            Return CType(Me.NewRow,T_ShzV272Fhyo1IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzV272Fhyo1IppanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzV272Fhyo1IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ShzV272Fhyo1IppanRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ShzV272Fhyo1IppanRowChanged(Me, New T_ShzV272Fhyo1IppanRowChangeEvent(CType(e.Row,T_ShzV272Fhyo1IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzV272Fhyo1IppanRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ShzV272Fhyo1IppanRowChanging(Me, New T_ShzV272Fhyo1IppanRowChangeEvent(CType(e.Row,T_ShzV272Fhyo1IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzV272Fhyo1IppanRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzV272Fhyo1IppanRowDeleted(Me, New T_ShzV272Fhyo1IppanRowChangeEvent(CType(e.Row,T_ShzV272Fhyo1IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzV272Fhyo1IppanRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzV272Fhyo1IppanRowDeleting(Me, New T_ShzV272Fhyo1IppanRowChangeEvent(CType(e.Row,T_ShzV272Fhyo1IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzV272Fhyo1IppanRow(ByVal row As T_ShzV272Fhyo1IppanRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ShzV272Fhyo1IppanData = New ShzV272Fhyo1IppanData()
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
            attribute2.FixedValue = "T_ShzV272Fhyo1IppanDataTable"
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
    Partial Public Class T_ShzV272Fhyo1IppanRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzV272Fhyo1Ippan As T_ShzV272Fhyo1IppanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzV272Fhyo1Ippan = CType(Me.Table,T_ShzV272Fhyo1IppanDataTable)
        End Sub
        
    End Class
    
End Class
