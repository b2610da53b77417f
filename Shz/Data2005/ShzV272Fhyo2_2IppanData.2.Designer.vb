Option Strict Off
Option Explicit On

Partial Public Class ShzV272Fhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272Fhyo2_2IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzV272Fhyo2_2IppanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnFhyo2_2Kingaku1A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku1A)
            Me.columnFhyo2_2Kingaku1AKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku1AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku1AKbn)
            Me.columnFhyo2_2Kingaku1B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku1B)
            Me.columnFhyo2_2Kingaku1BKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku1BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku1BKbn)
            Me.columnFhyo2_2Kingaku1C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku1C)
            Me.columnFhyo2_2Kingaku1CKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku1CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku1CKbn)
            Me.columnFhyo2_2Kingaku1D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku1D)
            Me.columnFhyo2_2Kingaku2D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku2D)
            Me.columnFhyo2_2Kingaku3D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku3D)
            Me.columnFhyo2_2Kingaku4D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku4D)
            Me.columnFhyo2_2Kingaku5D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku5D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku5D)
            Me.columnFhyo2_2Kingaku6D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku6D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku6D)
            Me.columnFhyo2_2Kingaku7D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku7D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku7D)
            Me.columnKazeiUriageRate = New Global.System.Data.DataColumn("KazeiUriageRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageRate)
            Me.columnKazeiUriageRateKbn = New Global.System.Data.DataColumn("KazeiUriageRateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageRateKbn)
            Me.columnFhyo2_2Kingaku8A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku8A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku8A)
            Me.columnFhyo2_2Kingaku8AKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku8AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku8AKbn)
            Me.columnFhyo2_2Kingaku8B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku8B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku8B)
            Me.columnFhyo2_2Kingaku8BKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku8BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku8BKbn)
            Me.columnFhyo2_2Kingaku8C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku8C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku8C)
            Me.columnFhyo2_2Kingaku8CKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku8CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku8CKbn)
            Me.columnFhyo2_2Kingaku8D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku8D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku8D)
            Me.columnFhyo2_2Kingaku9A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku9A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku9A)
            Me.columnFhyo2_2Kingaku9AKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku9AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku9AKbn)
            Me.columnFhyo2_2Kingaku9B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku9B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku9B)
            Me.columnFhyo2_2Kingaku9BKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku9BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku9BKbn)
            Me.columnFhyo2_2Kingaku9C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku9C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku9C)
            Me.columnFhyo2_2Kingaku9CKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku9CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku9CKbn)
            Me.columnFhyo2_2Kingaku9D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku9D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku9D)
            Me.columnFhyo2_2Kingaku10C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku10C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku10C)
            Me.columnFhyo2_2Kingaku10D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku10D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku10D)
            Me.columnFhyo2_2Kingaku11C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku11C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku11C)
            Me.columnFhyo2_2Kingaku11CKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku11CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku11CKbn)
            Me.columnFhyo2_2Kingaku11D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku11D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku11D)
            Me.columnFhyo2_2Kingaku12A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku12A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku12A)
            Me.columnFhyo2_2Kingaku12B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku12B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku12B)
            Me.columnFhyo2_2Kingaku12C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku12C)
            Me.columnFhyo2_2Kingaku12D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku12D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku12D)
            Me.columnFhyo2_2Kingaku13A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku13A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku13A)
            Me.columnFhyo2_2Kingaku13B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku13B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku13B)
            Me.columnFhyo2_2Kingaku13C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku13C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku13C)
            Me.columnFhyo2_2Kingaku13D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku13D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku13D)
            Me.columnFhyo2_2Kingaku14A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku14A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku14A)
            Me.columnFhyo2_2Kingaku14B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku14B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku14B)
            Me.columnFhyo2_2Kingaku14C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku14C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku14C)
            Me.columnFhyo2_2Kingaku14D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku14D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku14D)
            Me.columnFhyo2_2Kingaku15A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku15A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku15A)
            Me.columnFhyo2_2Kingaku15B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku15B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku15B)
            Me.columnFhyo2_2Kingaku15C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku15C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku15C)
            Me.columnFhyo2_2Kingaku15D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku15D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku15D)
            Me.columnFhyo2_2Kingaku16A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku16A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku16A)
            Me.columnFhyo2_2Kingaku16B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku16B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku16B)
            Me.columnFhyo2_2Kingaku16C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku16C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku16C)
            Me.columnFhyo2_2Kingaku16D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku16D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku16D)
            Me.columnFhyo2_2Kingaku17A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku17A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku17A)
            Me.columnFhyo2_2Kingaku17B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku17B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku17B)
            Me.columnFhyo2_2Kingaku17C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku17C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku17C)
            Me.columnFhyo2_2Kingaku17D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku17D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku17D)
            Me.columnFhyo2_2Kingaku18A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku18A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku18A)
            Me.columnFhyo2_2Kingaku18B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku18B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku18B)
            Me.columnFhyo2_2Kingaku18C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku18C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku18C)
            Me.columnFhyo2_2Kingaku18D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku18D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku18D)
            Me.columnFhyo2_2Kingaku19A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku19A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku19A)
            Me.columnFhyo2_2Kingaku19B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku19B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku19B)
            Me.columnFhyo2_2Kingaku19C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku19C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku19C)
            Me.columnFhyo2_2Kingaku19D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku19D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku19D)
            Me.columnFhyo2_2Kingaku20A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku20A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku20A)
            Me.columnFhyo2_2Kingaku20B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku20B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku20B)
            Me.columnFhyo2_2Kingaku20C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku20C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku20C)
            Me.columnFhyo2_2Kingaku20D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku20D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku20D)
            Me.columnFhyo2_2Kingaku21A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku21A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku21A)
            Me.columnFhyo2_2Kingaku21B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku21B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku21B)
            Me.columnFhyo2_2Kingaku21C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku21C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku21C)
            Me.columnFhyo2_2Kingaku21D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku21D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku21D)
            Me.columnFhyo2_2Kingaku22A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku22A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku22A)
            Me.columnFhyo2_2Kingaku22AKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku22AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku22AKbn)
            Me.columnFhyo2_2Kingaku22B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku22B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku22B)
            Me.columnFhyo2_2Kingaku22BKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku22BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku22BKbn)
            Me.columnFhyo2_2Kingaku22C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku22C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku22C)
            Me.columnFhyo2_2Kingaku22CKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku22CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku22CKbn)
            Me.columnFhyo2_2Kingaku22D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku22D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku22D)
            Me.columnFhyo2_2Kingaku23A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku23A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku23A)
            Me.columnFhyo2_2Kingaku23AKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku23AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku23AKbn)
            Me.columnFhyo2_2Kingaku23B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku23B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku23B)
            Me.columnFhyo2_2Kingaku23BKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku23BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku23BKbn)
            Me.columnFhyo2_2Kingaku23C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku23C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku23C)
            Me.columnFhyo2_2Kingaku23CKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku23CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku23CKbn)
            Me.columnFhyo2_2Kingaku23D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku23D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku23D)
            Me.columnFhyo2_2Kingaku24A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku24A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku24A)
            Me.columnFhyo2_2Kingaku24B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku24B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku24B)
            Me.columnFhyo2_2Kingaku24C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku24C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku24C)
            Me.columnFhyo2_2Kingaku24D = New Global.System.Data.DataColumn("Fhyo2_2Kingaku24D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku24D)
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
        Public Function NewT_ShzV272Fhyo2_2IppanRow() As T_ShzV272Fhyo2_2IppanRow
            Return CType(Me.NewRow,T_ShzV272Fhyo2_2IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzV272Fhyo2_2IppanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzV272Fhyo2_2IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ShzV272Fhyo2_2IppanRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ShzV272Fhyo2_2IppanRowChanged(Me, New T_ShzV272Fhyo2_2IppanRowChangeEvent(CType(e.Row,T_ShzV272Fhyo2_2IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzV272Fhyo2_2IppanRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ShzV272Fhyo2_2IppanRowChanging(Me, New T_ShzV272Fhyo2_2IppanRowChangeEvent(CType(e.Row,T_ShzV272Fhyo2_2IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzV272Fhyo2_2IppanRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzV272Fhyo2_2IppanRowDeleted(Me, New T_ShzV272Fhyo2_2IppanRowChangeEvent(CType(e.Row,T_ShzV272Fhyo2_2IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzV272Fhyo2_2IppanRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzV272Fhyo2_2IppanRowDeleting(Me, New T_ShzV272Fhyo2_2IppanRowChangeEvent(CType(e.Row,T_ShzV272Fhyo2_2IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzV272Fhyo2_2IppanRow(ByVal row As T_ShzV272Fhyo2_2IppanRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
