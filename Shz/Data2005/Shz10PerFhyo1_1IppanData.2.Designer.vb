Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo1_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo1_1IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerFhyo1_1IppanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnFhyo1_1Kingaku1X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1X)
            Me.columnFhyo1_1Kingaku1D = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1D)
            Me.columnFhyo1_1Kingaku1DKbn = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1DKbn)
            Me.columnFhyo1_1Kingaku1E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1E)
            Me.columnFhyo1_1Kingaku1EKbn = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1EKbn)
            Me.columnFhyo1_1Kingaku1F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1F)
            Me.columnFhyo1_1Kingaku1_1X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1_1X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1_1X)
            Me.columnFhyo1_1Kingaku1_1D = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1_1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1_1D)
            Me.columnFhyo1_1Kingaku1_1DKbn = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1_1DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1_1DKbn)
            Me.columnFhyo1_1Kingaku1_1E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1_1E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1_1E)
            Me.columnFhyo1_1Kingaku1_1EKbn = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1_1EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1_1EKbn)
            Me.columnFhyo1_1Kingaku1_1F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1_1F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1_1F)
            Me.columnFhyo1_1Kingaku1_2X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1_2X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1_2X)
            Me.columnFhyo1_1Kingaku1_2E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1_2E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1_2E)
            Me.columnFhyo1_1Kingaku1_2EKbn = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1_2EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1_2EKbn)
            Me.columnFhyo1_1Kingaku1_2F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku1_2F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku1_2F)
            Me.columnFhyo1_1Kingaku2X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku2X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku2X)
            Me.columnFhyo1_1Kingaku2D = New Global.System.Data.DataColumn("Fhyo1_1Kingaku2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku2D)
            Me.columnFhyo1_1Kingaku2DKbn = New Global.System.Data.DataColumn("Fhyo1_1Kingaku2DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku2DKbn)
            Me.columnFhyo1_1Kingaku2E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku2E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku2E)
            Me.columnFhyo1_1Kingaku2EKbn = New Global.System.Data.DataColumn("Fhyo1_1Kingaku2EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku2EKbn)
            Me.columnFhyo1_1Kingaku2F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku2F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku2F)
            Me.columnFhyo1_1Kingaku3X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku3X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku3X)
            Me.columnFhyo1_1Kingaku3D = New Global.System.Data.DataColumn("Fhyo1_1Kingaku3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku3D)
            Me.columnFhyo1_1Kingaku3DKbn = New Global.System.Data.DataColumn("Fhyo1_1Kingaku3DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku3DKbn)
            Me.columnFhyo1_1Kingaku3E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku3E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku3E)
            Me.columnFhyo1_1Kingaku3EKbn = New Global.System.Data.DataColumn("Fhyo1_1Kingaku3EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku3EKbn)
            Me.columnFhyo1_1Kingaku3F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku3F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku3F)
            Me.columnFhyo1_1Kingaku4X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku4X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku4X)
            Me.columnFhyo1_1Kingaku4D = New Global.System.Data.DataColumn("Fhyo1_1Kingaku4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku4D)
            Me.columnFhyo1_1Kingaku4DKbn = New Global.System.Data.DataColumn("Fhyo1_1Kingaku4DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku4DKbn)
            Me.columnFhyo1_1Kingaku4E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku4E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku4E)
            Me.columnFhyo1_1Kingaku4EKbn = New Global.System.Data.DataColumn("Fhyo1_1Kingaku4EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku4EKbn)
            Me.columnFhyo1_1Kingaku4F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku4F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku4F)
            Me.columnFhyo1_1Kingaku5X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku5X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku5X)
            Me.columnFhyo1_1Kingaku5D = New Global.System.Data.DataColumn("Fhyo1_1Kingaku5D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku5D)
            Me.columnFhyo1_1Kingaku5DKbn = New Global.System.Data.DataColumn("Fhyo1_1Kingaku5DKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku5DKbn)
            Me.columnFhyo1_1Kingaku5E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku5E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku5E)
            Me.columnFhyo1_1Kingaku5EKbn = New Global.System.Data.DataColumn("Fhyo1_1Kingaku5EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku5EKbn)
            Me.columnFhyo1_1Kingaku5F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku5F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku5F)
            Me.columnFhyo1_1Kingaku5_1X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku5_1X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku5_1X)
            Me.columnFhyo1_1Kingaku5_1D = New Global.System.Data.DataColumn("Fhyo1_1Kingaku5_1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku5_1D)
            Me.columnFhyo1_1Kingaku5_1E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku5_1E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku5_1E)
            Me.columnFhyo1_1Kingaku5_1F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku5_1F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku5_1F)
            Me.columnFhyo1_1Kingaku5_2X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku5_2X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku5_2X)
            Me.columnFhyo1_1Kingaku5_2E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku5_2E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku5_2E)
            Me.columnFhyo1_1Kingaku5_2F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku5_2F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku5_2F)
            Me.columnFhyo1_1Kingaku6X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku6X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku6X)
            Me.columnFhyo1_1Kingaku6D = New Global.System.Data.DataColumn("Fhyo1_1Kingaku6D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku6D)
            Me.columnFhyo1_1Kingaku6E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku6E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku6E)
            Me.columnFhyo1_1Kingaku6F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku6F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku6F)
            Me.columnFhyo1_1Kingaku7X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku7X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku7X)
            Me.columnFhyo1_1Kingaku7D = New Global.System.Data.DataColumn("Fhyo1_1Kingaku7D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku7D)
            Me.columnFhyo1_1Kingaku7E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku7E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku7E)
            Me.columnFhyo1_1Kingaku7F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku7F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku7F)
            Me.columnFhyo1_1Kingaku8X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku8X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku8X)
            Me.columnFhyo1_1Kingaku8D = New Global.System.Data.DataColumn("Fhyo1_1Kingaku8D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku8D)
            Me.columnFhyo1_1Kingaku8E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku8E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku8E)
            Me.columnFhyo1_1Kingaku8F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku8F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku8F)
            Me.columnFhyo1_1Kingaku9X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku9X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku9X)
            Me.columnFhyo1_1Kingaku9D = New Global.System.Data.DataColumn("Fhyo1_1Kingaku9D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku9D)
            Me.columnFhyo1_1Kingaku9E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku9E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku9E)
            Me.columnFhyo1_1Kingaku9F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku9F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku9F)
            Me.columnFhyo1_1Kingaku10F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku10F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku10F)
            Me.columnFhyo1_1Kingaku11X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku11X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku11X)
            Me.columnFhyo1_1Kingaku11E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku11E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku11E)
            Me.columnFhyo1_1Kingaku11EKbn = New Global.System.Data.DataColumn("Fhyo1_1Kingaku11EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku11EKbn)
            Me.columnFhyo1_1Kingaku11F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku11F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku11F)
            Me.columnFhyo1_1Kingaku12X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku12X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku12X)
            Me.columnFhyo1_1Kingaku12E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku12E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku12E)
            Me.columnFhyo1_1Kingaku12EKbn = New Global.System.Data.DataColumn("Fhyo1_1Kingaku12EKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku12EKbn)
            Me.columnFhyo1_1Kingaku12F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku12F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku12F)
            Me.columnFhyo1_1Kingaku13X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku13X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku13X)
            Me.columnFhyo1_1Kingaku13E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku13E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku13E)
            Me.columnFhyo1_1Kingaku13F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku13F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku13F)
            Me.columnFhyo1_1Kingaku14X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku14X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku14X)
            Me.columnFhyo1_1Kingaku14E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku14E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku14E)
            Me.columnFhyo1_1Kingaku14F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku14F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku14F)
            Me.columnFhyo1_1Kingaku15X = New Global.System.Data.DataColumn("Fhyo1_1Kingaku15X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku15X)
            Me.columnFhyo1_1Kingaku15E = New Global.System.Data.DataColumn("Fhyo1_1Kingaku15E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku15E)
            Me.columnFhyo1_1Kingaku15F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku15F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku15F)
            Me.columnFhyo1_1Kingaku16F = New Global.System.Data.DataColumn("Fhyo1_1Kingaku16F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_1Kingaku16F)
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
        Public Function NewT_Shz10PerFhyo1_1IppanRow() As T_Shz10PerFhyo1_1IppanRow
            Return CType(Me.NewRow,T_Shz10PerFhyo1_1IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz10PerFhyo1_1IppanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz10PerFhyo1_1IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_Shz10PerFhyo1_1IppanRowChanged(Me, New T_Shz10PerFhyo1_1IppanRowChangeEvent(CType(e.Row,T_Shz10PerFhyo1_1IppanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_Shz10PerFhyo1_1IppanRowChanging(Me, New T_Shz10PerFhyo1_1IppanRowChangeEvent(CType(e.Row,T_Shz10PerFhyo1_1IppanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_Shz10PerFhyo1_1IppanRowDeleted(Me, New T_Shz10PerFhyo1_1IppanRowChangeEvent(CType(e.Row,T_Shz10PerFhyo1_1IppanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_Shz10PerFhyo1_1IppanRowDeleting(Me, New T_Shz10PerFhyo1_1IppanRowChangeEvent(CType(e.Row,T_Shz10PerFhyo1_1IppanRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Shz10PerFhyo1_1IppanRow(ByVal row As T_Shz10PerFhyo1_1IppanRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Shz10PerFhyo1_1IppanData = New Shz10PerFhyo1_1IppanData()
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
            attribute2.FixedValue = "T_Shz10PerFhyo1_1IppanDataTable"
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
    Partial Public Class T_Shz10PerFhyo1_1IppanRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz10PerFhyo1_1Ippan As T_Shz10PerFhyo1_1IppanDataTable
        
    End Class
    
End Class
