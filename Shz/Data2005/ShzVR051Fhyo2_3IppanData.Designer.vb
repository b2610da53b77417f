Option Strict Off
Option Explicit On

Partial Public Class ShzVR051Fhyo2_3IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051Fhyo2_3IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR051Fhyo2_3IppanRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku1A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku1B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku1C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku2C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku3C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku4C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku5C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku6C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku7C As Global.System.Data.DataColumn
        
        Private columnKazeiUriageRate As Global.System.Data.DataColumn
        
        Private columnKazeiUriageRateKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku9A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku9AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku9B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku9BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku9C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku10A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku10AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku10B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku10BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku10C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku11A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku11AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku11B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku11BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku11C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku12A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku12AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku12B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku12BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku12C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku13B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku13C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku14B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku14BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku14C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku15A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku15B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku15C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku16A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku16B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku16C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku17A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku17B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku17C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku18A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku18B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku18C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku19A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku19B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku19C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku20A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku20B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku20C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku21A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku21B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku21C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku22A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku22B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku22C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku23A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku23B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku23C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku24A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku24B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku24C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku25A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku25B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku25C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku26A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku26AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku26B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku26BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku26C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku27A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku27AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku27B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku27BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku27C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku28A As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku28B As Global.System.Data.DataColumn
        
        Private columnFhyo2_3Kingaku28C As Global.System.Data.DataColumn
        
        Private columnFhyo2_3MenzeiUriage As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ShzVR051Fhyo2_3IppanRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal Fhyo2_3Kingaku1A As Decimal,  _
                    ByVal Fhyo2_3Kingaku1AKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku1B As Decimal,  _
                    ByVal Fhyo2_3Kingaku1BKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku1C As Decimal,  _
                    ByVal Fhyo2_3Kingaku2C As Decimal,  _
                    ByVal Fhyo2_3Kingaku3C As Decimal,  _
                    ByVal Fhyo2_3Kingaku4C As Decimal,  _
                    ByVal Fhyo2_3Kingaku5C As Decimal,  _
                    ByVal Fhyo2_3Kingaku6C As Decimal,  _
                    ByVal Fhyo2_3Kingaku7C As Decimal,  _
                    ByVal KazeiUriageRate As Decimal,  _
                    ByVal KazeiUriageRateKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku9A As Decimal,  _
                    ByVal Fhyo2_3Kingaku9AKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku9B As Decimal,  _
                    ByVal Fhyo2_3Kingaku9BKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku9C As Decimal,  _
                    ByVal Fhyo2_3Kingaku10A As Decimal,  _
                    ByVal Fhyo2_3Kingaku10AKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku10B As Decimal,  _
                    ByVal Fhyo2_3Kingaku10BKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku10C As Decimal,  _
                    ByVal Fhyo2_3Kingaku11A As Decimal,  _
                    ByVal Fhyo2_3Kingaku11AKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku11B As Decimal,  _
                    ByVal Fhyo2_3Kingaku11BKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku11C As Decimal,  _
                    ByVal Fhyo2_3Kingaku12A As Decimal,  _
                    ByVal Fhyo2_3Kingaku12AKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku12B As Decimal,  _
                    ByVal Fhyo2_3Kingaku12BKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku12C As Decimal,  _
                    ByVal Fhyo2_3Kingaku13B As Decimal,  _
                    ByVal Fhyo2_3Kingaku13C As Decimal,  _
                    ByVal Fhyo2_3Kingaku14B As Decimal,  _
                    ByVal Fhyo2_3Kingaku14BKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku14C As Decimal,  _
                    ByVal Fhyo2_3Kingaku15A As Decimal,  _
                    ByVal Fhyo2_3Kingaku15B As Decimal,  _
                    ByVal Fhyo2_3Kingaku15C As Decimal,  _
                    ByVal Fhyo2_3Kingaku16A As Decimal,  _
                    ByVal Fhyo2_3Kingaku16B As Decimal,  _
                    ByVal Fhyo2_3Kingaku16C As Decimal,  _
                    ByVal Fhyo2_3Kingaku17A As Decimal,  _
                    ByVal Fhyo2_3Kingaku17B As Decimal,  _
                    ByVal Fhyo2_3Kingaku17C As Decimal,  _
                    ByVal Fhyo2_3Kingaku18A As Decimal,  _
                    ByVal Fhyo2_3Kingaku18B As Decimal,  _
                    ByVal Fhyo2_3Kingaku18C As Decimal,  _
                    ByVal Fhyo2_3Kingaku19A As Decimal,  _
                    ByVal Fhyo2_3Kingaku19B As Decimal,  _
                    ByVal Fhyo2_3Kingaku19C As Decimal,  _
                    ByVal Fhyo2_3Kingaku20A As Decimal,  _
                    ByVal Fhyo2_3Kingaku20B As Decimal,  _
                    ByVal Fhyo2_3Kingaku20C As Decimal,  _
                    ByVal Fhyo2_3Kingaku21A As Decimal,  _
                    ByVal Fhyo2_3Kingaku21B As Decimal,  _
                    ByVal Fhyo2_3Kingaku21C As Decimal,  _
                    ByVal Fhyo2_3Kingaku22A As Decimal,  _
                    ByVal Fhyo2_3Kingaku22B As Decimal,  _
                    ByVal Fhyo2_3Kingaku22C As Decimal,  _
                    ByVal Fhyo2_3Kingaku23A As Decimal,  _
                    ByVal Fhyo2_3Kingaku23B As Decimal,  _
                    ByVal Fhyo2_3Kingaku23C As Decimal,  _
                    ByVal Fhyo2_3Kingaku24A As Decimal,  _
                    ByVal Fhyo2_3Kingaku24B As Decimal,  _
                    ByVal Fhyo2_3Kingaku24C As Decimal,  _
                    ByVal Fhyo2_3Kingaku25A As Decimal,  _
                    ByVal Fhyo2_3Kingaku25B As Decimal,  _
                    ByVal Fhyo2_3Kingaku25C As Decimal,  _
                    ByVal Fhyo2_3Kingaku26A As Decimal,  _
                    ByVal Fhyo2_3Kingaku26AKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku26B As Decimal,  _
                    ByVal Fhyo2_3Kingaku26BKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku26C As Decimal,  _
                    ByVal Fhyo2_3Kingaku27A As Decimal,  _
                    ByVal Fhyo2_3Kingaku27AKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku27B As Decimal,  _
                    ByVal Fhyo2_3Kingaku27BKbn As Boolean,  _
                    ByVal Fhyo2_3Kingaku27C As Decimal,  _
                    ByVal Fhyo2_3Kingaku28A As Decimal,  _
                    ByVal Fhyo2_3Kingaku28B As Decimal,  _
                    ByVal Fhyo2_3Kingaku28C As Decimal,  _
                    ByVal Fhyo2_3MenzeiUriage As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzVR051Fhyo2_3IppanRow
            Dim rowT_ShzVR051Fhyo2_3IppanRow As T_ShzVR051Fhyo2_3IppanRow = CType(Me.NewRow,T_ShzVR051Fhyo2_3IppanRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo2_3Kingaku1A, Fhyo2_3Kingaku1AKbn, Fhyo2_3Kingaku1B, Fhyo2_3Kingaku1BKbn, Fhyo2_3Kingaku1C, Fhyo2_3Kingaku2C, Fhyo2_3Kingaku3C, Fhyo2_3Kingaku4C, Fhyo2_3Kingaku5C, Fhyo2_3Kingaku6C, Fhyo2_3Kingaku7C, KazeiUriageRate, KazeiUriageRateKbn, Fhyo2_3Kingaku9A, Fhyo2_3Kingaku9AKbn, Fhyo2_3Kingaku9B, Fhyo2_3Kingaku9BKbn, Fhyo2_3Kingaku9C, Fhyo2_3Kingaku10A, Fhyo2_3Kingaku10AKbn, Fhyo2_3Kingaku10B, Fhyo2_3Kingaku10BKbn, Fhyo2_3Kingaku10C, Fhyo2_3Kingaku11A, Fhyo2_3Kingaku11AKbn, Fhyo2_3Kingaku11B, Fhyo2_3Kingaku11BKbn, Fhyo2_3Kingaku11C, Fhyo2_3Kingaku12A, Fhyo2_3Kingaku12AKbn, Fhyo2_3Kingaku12B, Fhyo2_3Kingaku12BKbn, Fhyo2_3Kingaku12C, Fhyo2_3Kingaku13B, Fhyo2_3Kingaku13C, Fhyo2_3Kingaku14B, Fhyo2_3Kingaku14BKbn, Fhyo2_3Kingaku14C, Fhyo2_3Kingaku15A, Fhyo2_3Kingaku15B, Fhyo2_3Kingaku15C, Fhyo2_3Kingaku16A, Fhyo2_3Kingaku16B, Fhyo2_3Kingaku16C, Fhyo2_3Kingaku17A, Fhyo2_3Kingaku17B, Fhyo2_3Kingaku17C, Fhyo2_3Kingaku18A, Fhyo2_3Kingaku18B, Fhyo2_3Kingaku18C, Fhyo2_3Kingaku19A, Fhyo2_3Kingaku19B, Fhyo2_3Kingaku19C, Fhyo2_3Kingaku20A, Fhyo2_3Kingaku20B, Fhyo2_3Kingaku20C, Fhyo2_3Kingaku21A, Fhyo2_3Kingaku21B, Fhyo2_3Kingaku21C, Fhyo2_3Kingaku22A, Fhyo2_3Kingaku22B, Fhyo2_3Kingaku22C, Fhyo2_3Kingaku23A, Fhyo2_3Kingaku23B, Fhyo2_3Kingaku23C, Fhyo2_3Kingaku24A, Fhyo2_3Kingaku24B, Fhyo2_3Kingaku24C, Fhyo2_3Kingaku25A, Fhyo2_3Kingaku25B, Fhyo2_3Kingaku25C, Fhyo2_3Kingaku26A, Fhyo2_3Kingaku26AKbn, Fhyo2_3Kingaku26B, Fhyo2_3Kingaku26BKbn, Fhyo2_3Kingaku26C, Fhyo2_3Kingaku27A, Fhyo2_3Kingaku27AKbn, Fhyo2_3Kingaku27B, Fhyo2_3Kingaku27BKbn, Fhyo2_3Kingaku27C, Fhyo2_3Kingaku28A, Fhyo2_3Kingaku28B, Fhyo2_3Kingaku28C, Fhyo2_3MenzeiUriage, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzVR051Fhyo2_3IppanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzVR051Fhyo2_3IppanRow)
            Return rowT_ShzVR051Fhyo2_3IppanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzVR051Fhyo2_3IppanRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzVR051Fhyo2_3IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzVR051Fhyo2_3IppanDataTable = CType(MyBase.Clone,T_ShzVR051Fhyo2_3IppanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzVR051Fhyo2_3IppanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo2_3Kingaku1A = MyBase.Columns("Fhyo2_3Kingaku1A")
            Me.columnFhyo2_3Kingaku1AKbn = MyBase.Columns("Fhyo2_3Kingaku1AKbn")
            Me.columnFhyo2_3Kingaku1B = MyBase.Columns("Fhyo2_3Kingaku1B")
            Me.columnFhyo2_3Kingaku1BKbn = MyBase.Columns("Fhyo2_3Kingaku1BKbn")
            Me.columnFhyo2_3Kingaku1C = MyBase.Columns("Fhyo2_3Kingaku1C")
            Me.columnFhyo2_3Kingaku2C = MyBase.Columns("Fhyo2_3Kingaku2C")
            Me.columnFhyo2_3Kingaku3C = MyBase.Columns("Fhyo2_3Kingaku3C")
            Me.columnFhyo2_3Kingaku4C = MyBase.Columns("Fhyo2_3Kingaku4C")
            Me.columnFhyo2_3Kingaku5C = MyBase.Columns("Fhyo2_3Kingaku5C")
            Me.columnFhyo2_3Kingaku6C = MyBase.Columns("Fhyo2_3Kingaku6C")
            Me.columnFhyo2_3Kingaku7C = MyBase.Columns("Fhyo2_3Kingaku7C")
            Me.columnKazeiUriageRate = MyBase.Columns("KazeiUriageRate")
            Me.columnKazeiUriageRateKbn = MyBase.Columns("KazeiUriageRateKbn")
            Me.columnFhyo2_3Kingaku9A = MyBase.Columns("Fhyo2_3Kingaku9A")
            Me.columnFhyo2_3Kingaku9AKbn = MyBase.Columns("Fhyo2_3Kingaku9AKbn")
            Me.columnFhyo2_3Kingaku9B = MyBase.Columns("Fhyo2_3Kingaku9B")
            Me.columnFhyo2_3Kingaku9BKbn = MyBase.Columns("Fhyo2_3Kingaku9BKbn")
            Me.columnFhyo2_3Kingaku9C = MyBase.Columns("Fhyo2_3Kingaku9C")
            Me.columnFhyo2_3Kingaku10A = MyBase.Columns("Fhyo2_3Kingaku10A")
            Me.columnFhyo2_3Kingaku10AKbn = MyBase.Columns("Fhyo2_3Kingaku10AKbn")
            Me.columnFhyo2_3Kingaku10B = MyBase.Columns("Fhyo2_3Kingaku10B")
            Me.columnFhyo2_3Kingaku10BKbn = MyBase.Columns("Fhyo2_3Kingaku10BKbn")
            Me.columnFhyo2_3Kingaku10C = MyBase.Columns("Fhyo2_3Kingaku10C")
            Me.columnFhyo2_3Kingaku11A = MyBase.Columns("Fhyo2_3Kingaku11A")
            Me.columnFhyo2_3Kingaku11AKbn = MyBase.Columns("Fhyo2_3Kingaku11AKbn")
            Me.columnFhyo2_3Kingaku11B = MyBase.Columns("Fhyo2_3Kingaku11B")
            Me.columnFhyo2_3Kingaku11BKbn = MyBase.Columns("Fhyo2_3Kingaku11BKbn")
            Me.columnFhyo2_3Kingaku11C = MyBase.Columns("Fhyo2_3Kingaku11C")
            Me.columnFhyo2_3Kingaku12A = MyBase.Columns("Fhyo2_3Kingaku12A")
            Me.columnFhyo2_3Kingaku12AKbn = MyBase.Columns("Fhyo2_3Kingaku12AKbn")
            Me.columnFhyo2_3Kingaku12B = MyBase.Columns("Fhyo2_3Kingaku12B")
            Me.columnFhyo2_3Kingaku12BKbn = MyBase.Columns("Fhyo2_3Kingaku12BKbn")
            Me.columnFhyo2_3Kingaku12C = MyBase.Columns("Fhyo2_3Kingaku12C")
            Me.columnFhyo2_3Kingaku13B = MyBase.Columns("Fhyo2_3Kingaku13B")
            Me.columnFhyo2_3Kingaku13C = MyBase.Columns("Fhyo2_3Kingaku13C")
            Me.columnFhyo2_3Kingaku14B = MyBase.Columns("Fhyo2_3Kingaku14B")
            Me.columnFhyo2_3Kingaku14BKbn = MyBase.Columns("Fhyo2_3Kingaku14BKbn")
            Me.columnFhyo2_3Kingaku14C = MyBase.Columns("Fhyo2_3Kingaku14C")
            Me.columnFhyo2_3Kingaku15A = MyBase.Columns("Fhyo2_3Kingaku15A")
            Me.columnFhyo2_3Kingaku15B = MyBase.Columns("Fhyo2_3Kingaku15B")
            Me.columnFhyo2_3Kingaku15C = MyBase.Columns("Fhyo2_3Kingaku15C")
            Me.columnFhyo2_3Kingaku16A = MyBase.Columns("Fhyo2_3Kingaku16A")
            Me.columnFhyo2_3Kingaku16B = MyBase.Columns("Fhyo2_3Kingaku16B")
            Me.columnFhyo2_3Kingaku16C = MyBase.Columns("Fhyo2_3Kingaku16C")
            Me.columnFhyo2_3Kingaku17A = MyBase.Columns("Fhyo2_3Kingaku17A")
            Me.columnFhyo2_3Kingaku17B = MyBase.Columns("Fhyo2_3Kingaku17B")
            Me.columnFhyo2_3Kingaku17C = MyBase.Columns("Fhyo2_3Kingaku17C")
            Me.columnFhyo2_3Kingaku18A = MyBase.Columns("Fhyo2_3Kingaku18A")
            Me.columnFhyo2_3Kingaku18B = MyBase.Columns("Fhyo2_3Kingaku18B")
            Me.columnFhyo2_3Kingaku18C = MyBase.Columns("Fhyo2_3Kingaku18C")
            Me.columnFhyo2_3Kingaku19A = MyBase.Columns("Fhyo2_3Kingaku19A")
            Me.columnFhyo2_3Kingaku19B = MyBase.Columns("Fhyo2_3Kingaku19B")
            Me.columnFhyo2_3Kingaku19C = MyBase.Columns("Fhyo2_3Kingaku19C")
            Me.columnFhyo2_3Kingaku20A = MyBase.Columns("Fhyo2_3Kingaku20A")
            Me.columnFhyo2_3Kingaku20B = MyBase.Columns("Fhyo2_3Kingaku20B")
            Me.columnFhyo2_3Kingaku20C = MyBase.Columns("Fhyo2_3Kingaku20C")
            Me.columnFhyo2_3Kingaku21A = MyBase.Columns("Fhyo2_3Kingaku21A")
            Me.columnFhyo2_3Kingaku21B = MyBase.Columns("Fhyo2_3Kingaku21B")
            Me.columnFhyo2_3Kingaku21C = MyBase.Columns("Fhyo2_3Kingaku21C")
            Me.columnFhyo2_3Kingaku22A = MyBase.Columns("Fhyo2_3Kingaku22A")
            Me.columnFhyo2_3Kingaku22B = MyBase.Columns("Fhyo2_3Kingaku22B")
            Me.columnFhyo2_3Kingaku22C = MyBase.Columns("Fhyo2_3Kingaku22C")
            Me.columnFhyo2_3Kingaku23A = MyBase.Columns("Fhyo2_3Kingaku23A")
            Me.columnFhyo2_3Kingaku23B = MyBase.Columns("Fhyo2_3Kingaku23B")
            Me.columnFhyo2_3Kingaku23C = MyBase.Columns("Fhyo2_3Kingaku23C")
            Me.columnFhyo2_3Kingaku24A = MyBase.Columns("Fhyo2_3Kingaku24A")
            Me.columnFhyo2_3Kingaku24B = MyBase.Columns("Fhyo2_3Kingaku24B")
            Me.columnFhyo2_3Kingaku24C = MyBase.Columns("Fhyo2_3Kingaku24C")
            Me.columnFhyo2_3Kingaku25A = MyBase.Columns("Fhyo2_3Kingaku25A")
            Me.columnFhyo2_3Kingaku25B = MyBase.Columns("Fhyo2_3Kingaku25B")
            Me.columnFhyo2_3Kingaku25C = MyBase.Columns("Fhyo2_3Kingaku25C")
            Me.columnFhyo2_3Kingaku26A = MyBase.Columns("Fhyo2_3Kingaku26A")
            Me.columnFhyo2_3Kingaku26AKbn = MyBase.Columns("Fhyo2_3Kingaku26AKbn")
            Me.columnFhyo2_3Kingaku26B = MyBase.Columns("Fhyo2_3Kingaku26B")
            Me.columnFhyo2_3Kingaku26BKbn = MyBase.Columns("Fhyo2_3Kingaku26BKbn")
            Me.columnFhyo2_3Kingaku26C = MyBase.Columns("Fhyo2_3Kingaku26C")
            Me.columnFhyo2_3Kingaku27A = MyBase.Columns("Fhyo2_3Kingaku27A")
            Me.columnFhyo2_3Kingaku27AKbn = MyBase.Columns("Fhyo2_3Kingaku27AKbn")
            Me.columnFhyo2_3Kingaku27B = MyBase.Columns("Fhyo2_3Kingaku27B")
            Me.columnFhyo2_3Kingaku27BKbn = MyBase.Columns("Fhyo2_3Kingaku27BKbn")
            Me.columnFhyo2_3Kingaku27C = MyBase.Columns("Fhyo2_3Kingaku27C")
            Me.columnFhyo2_3Kingaku28A = MyBase.Columns("Fhyo2_3Kingaku28A")
            Me.columnFhyo2_3Kingaku28B = MyBase.Columns("Fhyo2_3Kingaku28B")
            Me.columnFhyo2_3Kingaku28C = MyBase.Columns("Fhyo2_3Kingaku28C")
            Me.columnFhyo2_3MenzeiUriage = MyBase.Columns("Fhyo2_3MenzeiUriage")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
