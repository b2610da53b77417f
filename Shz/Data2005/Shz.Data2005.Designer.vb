Option Strict Off
Option Explicit On

Partial Public Class ShzVR051Fhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051Fhyo2_2IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR051Fhyo2_2IppanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnFhyo2_2Kingaku1A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku1A)
            Me.columnFhyo2_2Kingaku1B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku1B)
            Me.columnFhyo2_2Kingaku1C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku1C)
            Me.columnFhyo2_2Kingaku1CKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku1CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku1CKbn)
            Me.columnFhyo2_2Kingaku1X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku1X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku1X)
            Me.columnFhyo2_2Kingaku4X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku4X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku4X)
            Me.columnFhyo2_2Kingaku7X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku7X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku7X)
            Me.columnKazeiUriageRate = New Global.System.Data.DataColumn("KazeiUriageRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageRate)
            Me.columnFhyo2_2Kingaku9A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku9A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku9A)
            Me.columnFhyo2_2Kingaku9B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku9B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku9B)
            Me.columnFhyo2_2Kingaku9C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku9C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku9C)
            Me.columnFhyo2_2Kingaku9CKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku9CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku9CKbn)
            Me.columnFhyo2_2Kingaku9X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku9X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku9X)
            Me.columnFhyo2_2Kingaku10A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku10A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku10A)
            Me.columnFhyo2_2Kingaku10AKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku10AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku10AKbn)
            Me.columnFhyo2_2Kingaku10B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku10B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku10B)
            Me.columnFhyo2_2Kingaku10BKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku10BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku10BKbn)
            Me.columnFhyo2_2Kingaku10C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku10C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku10C)
            Me.columnFhyo2_2Kingaku10CKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku10CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku10CKbn)
            Me.columnFhyo2_2Kingaku10X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku10X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku10X)
            Me.columnFhyo2_2Kingaku11A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku11A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku11A)
            Me.columnFhyo2_2Kingaku11B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku11B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku11B)
            Me.columnFhyo2_2Kingaku11C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku11C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku11C)
            Me.columnFhyo2_2Kingaku11X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku11X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku11X)
            Me.columnFhyo2_2Kingaku12A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku12A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku12A)
            Me.columnFhyo2_2Kingaku12AKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku12AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku12AKbn)
            Me.columnFhyo2_2Kingaku12B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku12B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku12B)
            Me.columnFhyo2_2Kingaku12BKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku12BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku12BKbn)
            Me.columnFhyo2_2Kingaku12C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku12C)
            Me.columnFhyo2_2Kingaku12CKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku12CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku12CKbn)
            Me.columnFhyo2_2Kingaku12X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku12X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku12X)
            Me.columnFhyo2_2Kingaku13C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku13C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku13C)
            Me.columnFhyo2_2Kingaku13X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku13X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku13X)
            Me.columnFhyo2_2Kingaku14C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku14C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku14C)
            Me.columnFhyo2_2Kingaku14CKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku14CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku14CKbn)
            Me.columnFhyo2_2Kingaku14X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku14X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku14X)
            Me.columnFhyo2_2Kingaku15C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku15C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku15C)
            Me.columnFhyo2_2Kingaku15X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku15X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku15X)
            Me.columnFhyo2_2Kingaku16A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku16A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku16A)
            Me.columnFhyo2_2Kingaku16B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku16B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku16B)
            Me.columnFhyo2_2Kingaku16C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku16C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku16C)
            Me.columnFhyo2_2Kingaku16X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku16X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku16X)
            Me.columnFhyo2_2Kingaku17A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku17A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku17A)
            Me.columnFhyo2_2Kingaku17B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku17B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku17B)
            Me.columnFhyo2_2Kingaku17C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku17C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku17C)
            Me.columnFhyo2_2Kingaku17X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku17X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku17X)
            Me.columnFhyo2_2Kingaku18A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku18A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku18A)
            Me.columnFhyo2_2Kingaku18B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku18B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku18B)
            Me.columnFhyo2_2Kingaku18C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku18C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku18C)
            Me.columnFhyo2_2Kingaku18X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku18X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku18X)
            Me.columnFhyo2_2Kingaku19A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku19A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku19A)
            Me.columnFhyo2_2Kingaku19B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku19B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku19B)
            Me.columnFhyo2_2Kingaku19C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku19C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku19C)
            Me.columnFhyo2_2Kingaku19X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku19X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku19X)
            Me.columnFhyo2_2Kingaku20A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku20A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku20A)
            Me.columnFhyo2_2Kingaku20B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku20B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku20B)
            Me.columnFhyo2_2Kingaku20C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku20C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku20C)
            Me.columnFhyo2_2Kingaku20X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku20X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku20X)
            Me.columnFhyo2_2Kingaku21A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku21A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku21A)
            Me.columnFhyo2_2Kingaku21B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku21B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku21B)
            Me.columnFhyo2_2Kingaku21C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku21C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku21C)
            Me.columnFhyo2_2Kingaku21X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku21X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku21X)
            Me.columnFhyo2_2Kingaku22A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku22A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku22A)
            Me.columnFhyo2_2Kingaku22B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku22B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku22B)
            Me.columnFhyo2_2Kingaku22C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku22C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku22C)
            Me.columnFhyo2_2Kingaku22X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku22X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku22X)
            Me.columnFhyo2_2Kingaku23A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku23A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku23A)
            Me.columnFhyo2_2Kingaku23B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku23B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku23B)
            Me.columnFhyo2_2Kingaku23C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku23C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku23C)
            Me.columnFhyo2_2Kingaku23X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku23X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku23X)
            Me.columnFhyo2_2Kingaku24A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku24A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku24A)
            Me.columnFhyo2_2Kingaku24B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku24B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku24B)
            Me.columnFhyo2_2Kingaku24C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku24C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku24C)
            Me.columnFhyo2_2Kingaku24X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku24X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku24X)
            Me.columnFhyo2_2Kingaku25A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku25A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku25A)
            Me.columnFhyo2_2Kingaku25B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku25B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku25B)
            Me.columnFhyo2_2Kingaku25C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku25C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku25C)
            Me.columnFhyo2_2Kingaku25X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku25X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku25X)
            Me.columnFhyo2_2Kingaku26A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku26A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku26A)
            Me.columnFhyo2_2Kingaku26AKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku26AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku26AKbn)
            Me.columnFhyo2_2Kingaku26B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku26B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku26B)
            Me.columnFhyo2_2Kingaku26BKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku26BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku26BKbn)
            Me.columnFhyo2_2Kingaku26C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku26C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku26C)
            Me.columnFhyo2_2Kingaku26CKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku26CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku26CKbn)
            Me.columnFhyo2_2Kingaku26X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku26X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku26X)
            Me.columnFhyo2_2Kingaku27A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku27A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku27A)
            Me.columnFhyo2_2Kingaku27AKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku27AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku27AKbn)
            Me.columnFhyo2_2Kingaku27B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku27B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku27B)
            Me.columnFhyo2_2Kingaku27BKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku27BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku27BKbn)
            Me.columnFhyo2_2Kingaku27C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku27C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku27C)
            Me.columnFhyo2_2Kingaku27CKbn = New Global.System.Data.DataColumn("Fhyo2_2Kingaku27CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku27CKbn)
            Me.columnFhyo2_2Kingaku27X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku27X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku27X)
            Me.columnFhyo2_2Kingaku28A = New Global.System.Data.DataColumn("Fhyo2_2Kingaku28A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku28A)
            Me.columnFhyo2_2Kingaku28B = New Global.System.Data.DataColumn("Fhyo2_2Kingaku28B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku28B)
            Me.columnFhyo2_2Kingaku28C = New Global.System.Data.DataColumn("Fhyo2_2Kingaku28C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku28C)
            Me.columnFhyo2_2Kingaku28X = New Global.System.Data.DataColumn("Fhyo2_2Kingaku28X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_2Kingaku28X)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            MyBase.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_ShzVR051Fhyo2_2IppanRow() As T_ShzVR051Fhyo2_2IppanRow
            Return CType(Me.NewRow,T_ShzVR051Fhyo2_2IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzVR051Fhyo2_2IppanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzVR051Fhyo2_2IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ShzVR051Fhyo2_2IppanRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ShzVR051Fhyo2_2IppanRowChanged(Me, New T_ShzVR051Fhyo2_2IppanRowChangeEvent(CType(e.Row,T_ShzVR051Fhyo2_2IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzVR051Fhyo2_2IppanRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ShzVR051Fhyo2_2IppanRowChanging(Me, New T_ShzVR051Fhyo2_2IppanRowChangeEvent(CType(e.Row,T_ShzVR051Fhyo2_2IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzVR051Fhyo2_2IppanRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzVR051Fhyo2_2IppanRowDeleted(Me, New T_ShzVR051Fhyo2_2IppanRowChangeEvent(CType(e.Row,T_ShzVR051Fhyo2_2IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzVR051Fhyo2_2IppanRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzVR051Fhyo2_2IppanRowDeleting(Me, New T_ShzVR051Fhyo2_2IppanRowChangeEvent(CType(e.Row,T_ShzVR051Fhyo2_2IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzVR051Fhyo2_2IppanRow(ByVal row As T_ShzVR051Fhyo2_2IppanRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
