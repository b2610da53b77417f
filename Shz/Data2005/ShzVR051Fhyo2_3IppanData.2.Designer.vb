Option Strict Off
Option Explicit On

Partial Public Class ShzVR051Fhyo2_3IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051Fhyo2_3IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR051Fhyo2_3IppanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnFhyo2_3Kingaku1A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku1A)
            Me.columnFhyo2_3Kingaku1AKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku1AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku1AKbn)
            Me.columnFhyo2_3Kingaku1B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku1B)
            Me.columnFhyo2_3Kingaku1BKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku1BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku1BKbn)
            Me.columnFhyo2_3Kingaku1C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku1C)
            Me.columnFhyo2_3Kingaku2C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku2C)
            Me.columnFhyo2_3Kingaku3C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku3C)
            Me.columnFhyo2_3Kingaku4C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku4C)
            Me.columnFhyo2_3Kingaku5C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku5C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku5C)
            Me.columnFhyo2_3Kingaku6C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku6C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku6C)
            Me.columnFhyo2_3Kingaku7C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku7C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku7C)
            Me.columnKazeiUriageRate = New Global.System.Data.DataColumn("KazeiUriageRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageRate)
            Me.columnKazeiUriageRateKbn = New Global.System.Data.DataColumn("KazeiUriageRateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageRateKbn)
            Me.columnFhyo2_3Kingaku9A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku9A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku9A)
            Me.columnFhyo2_3Kingaku9AKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku9AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku9AKbn)
            Me.columnFhyo2_3Kingaku9B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku9B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku9B)
            Me.columnFhyo2_3Kingaku9BKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku9BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku9BKbn)
            Me.columnFhyo2_3Kingaku9C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku9C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku9C)
            Me.columnFhyo2_3Kingaku10A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku10A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku10A)
            Me.columnFhyo2_3Kingaku10AKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku10AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku10AKbn)
            Me.columnFhyo2_3Kingaku10B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku10B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku10B)
            Me.columnFhyo2_3Kingaku10BKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku10BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku10BKbn)
            Me.columnFhyo2_3Kingaku10C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku10C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku10C)
            Me.columnFhyo2_3Kingaku11A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku11A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku11A)
            Me.columnFhyo2_3Kingaku11AKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku11AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku11AKbn)
            Me.columnFhyo2_3Kingaku11B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku11B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku11B)
            Me.columnFhyo2_3Kingaku11BKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku11BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku11BKbn)
            Me.columnFhyo2_3Kingaku11C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku11C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku11C)
            Me.columnFhyo2_3Kingaku12A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku12A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku12A)
            Me.columnFhyo2_3Kingaku12AKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku12AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku12AKbn)
            Me.columnFhyo2_3Kingaku12B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku12B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku12B)
            Me.columnFhyo2_3Kingaku12BKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku12BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku12BKbn)
            Me.columnFhyo2_3Kingaku12C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku12C)
            Me.columnFhyo2_3Kingaku13B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku13B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku13B)
            Me.columnFhyo2_3Kingaku13C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku13C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku13C)
            Me.columnFhyo2_3Kingaku14B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku14B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku14B)
            Me.columnFhyo2_3Kingaku14BKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku14BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku14BKbn)
            Me.columnFhyo2_3Kingaku14C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku14C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku14C)
            Me.columnFhyo2_3Kingaku15A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku15A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku15A)
            Me.columnFhyo2_3Kingaku15B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku15B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku15B)
            Me.columnFhyo2_3Kingaku15C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku15C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku15C)
            Me.columnFhyo2_3Kingaku16A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku16A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku16A)
            Me.columnFhyo2_3Kingaku16B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku16B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku16B)
            Me.columnFhyo2_3Kingaku16C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku16C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku16C)
            Me.columnFhyo2_3Kingaku17A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku17A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku17A)
            Me.columnFhyo2_3Kingaku17B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku17B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku17B)
            Me.columnFhyo2_3Kingaku17C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku17C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku17C)
            Me.columnFhyo2_3Kingaku18A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku18A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku18A)
            Me.columnFhyo2_3Kingaku18B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku18B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku18B)
            Me.columnFhyo2_3Kingaku18C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku18C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku18C)
            Me.columnFhyo2_3Kingaku19A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku19A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku19A)
            Me.columnFhyo2_3Kingaku19B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku19B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku19B)
            Me.columnFhyo2_3Kingaku19C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku19C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku19C)
            Me.columnFhyo2_3Kingaku20A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku20A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku20A)
            Me.columnFhyo2_3Kingaku20B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku20B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku20B)
            Me.columnFhyo2_3Kingaku20C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku20C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku20C)
            Me.columnFhyo2_3Kingaku21A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku21A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku21A)
            Me.columnFhyo2_3Kingaku21B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku21B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku21B)
            Me.columnFhyo2_3Kingaku21C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku21C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku21C)
            Me.columnFhyo2_3Kingaku22A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku22A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku22A)
            Me.columnFhyo2_3Kingaku22B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku22B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku22B)
            Me.columnFhyo2_3Kingaku22C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku22C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku22C)
            Me.columnFhyo2_3Kingaku23A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku23A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku23A)
            Me.columnFhyo2_3Kingaku23B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku23B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku23B)
            Me.columnFhyo2_3Kingaku23C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku23C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku23C)
            Me.columnFhyo2_3Kingaku24A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku24A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku24A)
            Me.columnFhyo2_3Kingaku24B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku24B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku24B)
            Me.columnFhyo2_3Kingaku24C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku24C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku24C)
            Me.columnFhyo2_3Kingaku25A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku25A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku25A)
            Me.columnFhyo2_3Kingaku25B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku25B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku25B)
            Me.columnFhyo2_3Kingaku25C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku25C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku25C)
            Me.columnFhyo2_3Kingaku26A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku26A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku26A)
            Me.columnFhyo2_3Kingaku26AKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku26AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku26AKbn)
            Me.columnFhyo2_3Kingaku26B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku26B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku26B)
            Me.columnFhyo2_3Kingaku26BKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku26BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku26BKbn)
            Me.columnFhyo2_3Kingaku26C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku26C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku26C)
            Me.columnFhyo2_3Kingaku27A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku27A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku27A)
            Me.columnFhyo2_3Kingaku27AKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku27AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku27AKbn)
            Me.columnFhyo2_3Kingaku27B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku27B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku27B)
            Me.columnFhyo2_3Kingaku27BKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku27BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku27BKbn)
            Me.columnFhyo2_3Kingaku27C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku27C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku27C)
            Me.columnFhyo2_3Kingaku28A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku28A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku28A)
            Me.columnFhyo2_3Kingaku28B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku28B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku28B)
            Me.columnFhyo2_3Kingaku28C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku28C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku28C)
            Me.columnFhyo2_3MenzeiUriage = New Global.System.Data.DataColumn("Fhyo2_3MenzeiUriage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3MenzeiUriage)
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
        Public Function NewT_ShzVR051Fhyo2_3IppanRow() As T_ShzVR051Fhyo2_3IppanRow
            Return CType(Me.NewRow,T_ShzVR051Fhyo2_3IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzVR051Fhyo2_3IppanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzVR051Fhyo2_3IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ShzVR051Fhyo2_3IppanRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ShzVR051Fhyo2_3IppanRowChanged(Me, New T_ShzVR051Fhyo2_3IppanRowChangeEvent(CType(e.Row,T_ShzVR051Fhyo2_3IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzVR051Fhyo2_3IppanRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ShzVR051Fhyo2_3IppanRowChanging(Me, New T_ShzVR051Fhyo2_3IppanRowChangeEvent(CType(e.Row,T_ShzVR051Fhyo2_3IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzVR051Fhyo2_3IppanRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzVR051Fhyo2_3IppanRowDeleted(Me, New T_ShzVR051Fhyo2_3IppanRowChangeEvent(CType(e.Row,T_ShzVR051Fhyo2_3IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzVR051Fhyo2_3IppanRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzVR051Fhyo2_3IppanRowDeleting(Me, New T_ShzVR051Fhyo2_3IppanRowChangeEvent(CType(e.Row,T_ShzVR051Fhyo2_3IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzVR051Fhyo2_3IppanRow(ByVal row As T_ShzVR051Fhyo2_3IppanRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
