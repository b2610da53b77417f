Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo1_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo1_2IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerFhyo1_2IppanRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnFhyo1_2Kingaku1A = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1A)
            Me.columnFhyo1_2Kingaku1AKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1AKbn)
            Me.columnFhyo1_2Kingaku1B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1B)
            Me.columnFhyo1_2Kingaku1BKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1BKbn)
            Me.columnFhyo1_2Kingaku1C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1C)
            Me.columnFhyo1_2Kingaku1CKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1CKbn)
            Me.columnFhyo1_2Kingaku1X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1X)
            Me.columnFhyo1_2Kingaku1_1A = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1_1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1_1A)
            Me.columnFhyo1_2Kingaku1_1AKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1_1AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1_1AKbn)
            Me.columnFhyo1_2Kingaku1_1B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1_1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1_1B)
            Me.columnFhyo1_2Kingaku1_1BKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1_1BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1_1BKbn)
            Me.columnFhyo1_2Kingaku1_1C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1_1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1_1C)
            Me.columnFhyo1_2Kingaku1_1CKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1_1CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1_1CKbn)
            Me.columnFhyo1_2Kingaku1_1X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1_1X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1_1X)
            Me.columnFhyo1_2Kingaku1_2C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1_2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1_2C)
            Me.columnFhyo1_2Kingaku1_2CKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1_2CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1_2CKbn)
            Me.columnFhyo1_2Kingaku1_2X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku1_2X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku1_2X)
            Me.columnFhyo1_2Kingaku2A = New Global.System.Data.DataColumn("Fhyo1_2Kingaku2A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku2A)
            Me.columnFhyo1_2Kingaku2AKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku2AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku2AKbn)
            Me.columnFhyo1_2Kingaku2B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku2B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku2B)
            Me.columnFhyo1_2Kingaku2BKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku2BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku2BKbn)
            Me.columnFhyo1_2Kingaku2C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku2C)
            Me.columnFhyo1_2Kingaku2CKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku2CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku2CKbn)
            Me.columnFhyo1_2Kingaku2X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku2X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku2X)
            Me.columnFhyo1_2Kingaku3A = New Global.System.Data.DataColumn("Fhyo1_2Kingaku3A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku3A)
            Me.columnFhyo1_2Kingaku3AKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku3AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku3AKbn)
            Me.columnFhyo1_2Kingaku3B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku3B)
            Me.columnFhyo1_2Kingaku3BKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku3BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku3BKbn)
            Me.columnFhyo1_2Kingaku3C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku3C)
            Me.columnFhyo1_2Kingaku3CKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku3CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku3CKbn)
            Me.columnFhyo1_2Kingaku3X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku3X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku3X)
            Me.columnFhyo1_2Kingaku4A = New Global.System.Data.DataColumn("Fhyo1_2Kingaku4A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku4A)
            Me.columnFhyo1_2Kingaku4AKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku4AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku4AKbn)
            Me.columnFhyo1_2Kingaku4B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku4B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku4B)
            Me.columnFhyo1_2Kingaku4BKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku4BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku4BKbn)
            Me.columnFhyo1_2Kingaku4C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku4C)
            Me.columnFhyo1_2Kingaku4CKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku4CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku4CKbn)
            Me.columnFhyo1_2Kingaku4X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku4X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku4X)
            Me.columnFhyo1_2Kingaku5A = New Global.System.Data.DataColumn("Fhyo1_2Kingaku5A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku5A)
            Me.columnFhyo1_2Kingaku5AKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku5AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku5AKbn)
            Me.columnFhyo1_2Kingaku5B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku5B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku5B)
            Me.columnFhyo1_2Kingaku5BKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku5BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku5BKbn)
            Me.columnFhyo1_2Kingaku5C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku5C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku5C)
            Me.columnFhyo1_2Kingaku5CKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku5CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku5CKbn)
            Me.columnFhyo1_2Kingaku5X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku5X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku5X)
            Me.columnFhyo1_2Kingaku5_1A = New Global.System.Data.DataColumn("Fhyo1_2Kingaku5_1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku5_1A)
            Me.columnFhyo1_2Kingaku5_1B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku5_1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku5_1B)
            Me.columnFhyo1_2Kingaku5_1C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku5_1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku5_1C)
            Me.columnFhyo1_2Kingaku5_1X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku5_1X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku5_1X)
            Me.columnFhyo1_2Kingaku5_2C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku5_2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku5_2C)
            Me.columnFhyo1_2Kingaku5_2X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku5_2X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku5_2X)
            Me.columnFhyo1_2Kingaku6A = New Global.System.Data.DataColumn("Fhyo1_2Kingaku6A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku6A)
            Me.columnFhyo1_2Kingaku6B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku6B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku6B)
            Me.columnFhyo1_2Kingaku6C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku6C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku6C)
            Me.columnFhyo1_2Kingaku6X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku6X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku6X)
            Me.columnFhyo1_2Kingaku7A = New Global.System.Data.DataColumn("Fhyo1_2Kingaku7A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku7A)
            Me.columnFhyo1_2Kingaku7B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku7B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku7B)
            Me.columnFhyo1_2Kingaku7C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku7C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku7C)
            Me.columnFhyo1_2Kingaku7X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku7X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku7X)
            Me.columnFhyo1_2Kingaku8A = New Global.System.Data.DataColumn("Fhyo1_2Kingaku8A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku8A)
            Me.columnFhyo1_2Kingaku8B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku8B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku8B)
            Me.columnFhyo1_2Kingaku8C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku8C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku8C)
            Me.columnFhyo1_2Kingaku8X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku8X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku8X)
            Me.columnFhyo1_2Kingaku9A = New Global.System.Data.DataColumn("Fhyo1_2Kingaku9A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku9A)
            Me.columnFhyo1_2Kingaku9B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku9B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku9B)
            Me.columnFhyo1_2Kingaku9C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku9C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku9C)
            Me.columnFhyo1_2Kingaku9X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku9X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku9X)
            Me.columnFhyo1_2Kingaku11B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku11B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku11B)
            Me.columnFhyo1_2Kingaku11BKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku11BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku11BKbn)
            Me.columnFhyo1_2Kingaku11C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku11C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku11C)
            Me.columnFhyo1_2Kingaku11CKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku11CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku11CKbn)
            Me.columnFhyo1_2Kingaku11X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku11X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku11X)
            Me.columnFhyo1_2Kingaku12B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku12B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku12B)
            Me.columnFhyo1_2Kingaku12BKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku12BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku12BKbn)
            Me.columnFhyo1_2Kingaku12C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku12C)
            Me.columnFhyo1_2Kingaku12CKbn = New Global.System.Data.DataColumn("Fhyo1_2Kingaku12CKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku12CKbn)
            Me.columnFhyo1_2Kingaku12X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku12X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku12X)
            Me.columnFhyo1_2Kingaku13B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku13B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku13B)
            Me.columnFhyo1_2Kingaku13C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku13C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku13C)
            Me.columnFhyo1_2Kingaku13X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku13X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku13X)
            Me.columnFhyo1_2Kingaku14B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku14B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku14B)
            Me.columnFhyo1_2Kingaku14C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku14C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku14C)
            Me.columnFhyo1_2Kingaku14X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku14X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku14X)
            Me.columnFhyo1_2Kingaku15B = New Global.System.Data.DataColumn("Fhyo1_2Kingaku15B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku15B)
            Me.columnFhyo1_2Kingaku15C = New Global.System.Data.DataColumn("Fhyo1_2Kingaku15C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku15C)
            Me.columnFhyo1_2Kingaku15X = New Global.System.Data.DataColumn("Fhyo1_2Kingaku15X", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo1_2Kingaku15X)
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
        Public Function NewT_Shz10PerFhyo1_2IppanRow() As T_Shz10PerFhyo1_2IppanRow
            Return CType(Me.NewRow,T_Shz10PerFhyo1_2IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz10PerFhyo1_2IppanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz10PerFhyo1_2IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_Shz10PerFhyo1_2IppanRowChangedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo1_2IppanRowChanged(Me, New T_Shz10PerFhyo1_2IppanRowChangeEvent(CType(e.Row,T_Shz10PerFhyo1_2IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_Shz10PerFhyo1_2IppanRowChangingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo1_2IppanRowChanging(Me, New T_Shz10PerFhyo1_2IppanRowChangeEvent(CType(e.Row,T_Shz10PerFhyo1_2IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_Shz10PerFhyo1_2IppanRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo1_2IppanRowDeleted(Me, New T_Shz10PerFhyo1_2IppanRowChangeEvent(CType(e.Row,T_Shz10PerFhyo1_2IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_Shz10PerFhyo1_2IppanRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_Shz10PerFhyo1_2IppanRowDeleting(Me, New T_Shz10PerFhyo1_2IppanRowChangeEvent(CType(e.Row,T_Shz10PerFhyo1_2IppanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_Shz10PerFhyo1_2IppanRow(ByVal row As T_Shz10PerFhyo1_2IppanRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
