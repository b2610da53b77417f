Option Strict Off
Option Explicit On

Partial Public Class ShzV272Fhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272Fhyo2_2IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzV272Fhyo2_2IppanRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku1A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku1B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku1C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku1CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku1D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku2D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku3D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku4D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku5D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku6D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku7D As Global.System.Data.DataColumn
        
        Private columnKazeiUriageRate As Global.System.Data.DataColumn
        
        Private columnKazeiUriageRateKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku8A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku8AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku8B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku8BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku8C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku8CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku8D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku11C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku11CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku11D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku13A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku13B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku13C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku13D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku14A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku14B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku14C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku14D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku15A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku15B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku15C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku15D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku16A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku16B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku16C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku16D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku17A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku17B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku17C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku17D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku18A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku18B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku18C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku18D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku19A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku19B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku19C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku19D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku20A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku20B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku20C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku20D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku21A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku21B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku21C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku21D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku22A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku22AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku22B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku22BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku22C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku22CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku22D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku23A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku23AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku23B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku23BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku23C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku23CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku23D As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku24A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku24B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku24C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku24D As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddT_ShzV272Fhyo2_2IppanRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal Fhyo2_2Kingaku1A As Decimal, ByVal Fhyo2_2Kingaku1AKbn As Boolean, ByVal Fhyo2_2Kingaku1B As Decimal, ByVal Fhyo2_2Kingaku1BKbn As Boolean, ByVal Fhyo2_2Kingaku1C As Decimal, ByVal Fhyo2_2Kingaku1CKbn As Boolean, ByVal Fhyo2_2Kingaku1D As Decimal, ByVal Fhyo2_2Kingaku2D As Decimal, ByVal Fhyo2_2Kingaku3D As Decimal, ByVal Fhyo2_2Kingaku4D As Decimal, ByVal Fhyo2_2Kingaku5D As Decimal, ByVal Fhyo2_2Kingaku6D As Decimal, ByVal Fhyo2_2Kingaku7D As Decimal, ByVal KazeiUriageRate As Decimal, ByVal KazeiUriageRateKbn As Boolean, ByVal Fhyo2_2Kingaku8A As Decimal, ByVal Fhyo2_2Kingaku8AKbn As Boolean, ByVal Fhyo2_2Kingaku8B As Decimal, ByVal Fhyo2_2Kingaku8BKbn As Boolean, ByVal Fhyo2_2Kingaku8C As Decimal, ByVal Fhyo2_2Kingaku8CKbn As Boolean, ByVal Fhyo2_2Kingaku8D As Decimal, ByVal Fhyo2_2Kingaku9A As Decimal, ByVal Fhyo2_2Kingaku9AKbn As Boolean, ByVal Fhyo2_2Kingaku9B As Decimal, ByVal Fhyo2_2Kingaku9BKbn As Boolean, ByVal Fhyo2_2Kingaku9C As Decimal, ByVal Fhyo2_2Kingaku9CKbn As Boolean, ByVal Fhyo2_2Kingaku9D As Decimal, ByVal Fhyo2_2Kingaku10C As Decimal, ByVal Fhyo2_2Kingaku10D As Decimal, ByVal Fhyo2_2Kingaku11C As Decimal, ByVal Fhyo2_2Kingaku11CKbn As Boolean, ByVal Fhyo2_2Kingaku11D As Decimal, ByVal Fhyo2_2Kingaku12A As Decimal, ByVal Fhyo2_2Kingaku12B As Decimal, ByVal Fhyo2_2Kingaku12C As Decimal, ByVal Fhyo2_2Kingaku12D As Decimal, ByVal Fhyo2_2Kingaku13A As Decimal, ByVal Fhyo2_2Kingaku13B As Decimal, ByVal Fhyo2_2Kingaku13C As Decimal, ByVal Fhyo2_2Kingaku13D As Decimal, ByVal Fhyo2_2Kingaku14A As Decimal, ByVal Fhyo2_2Kingaku14B As Decimal, ByVal Fhyo2_2Kingaku14C As Decimal, ByVal Fhyo2_2Kingaku14D As Decimal, ByVal Fhyo2_2Kingaku15A As Decimal, ByVal Fhyo2_2Kingaku15B As Decimal, ByVal Fhyo2_2Kingaku15C As Decimal, ByVal Fhyo2_2Kingaku15D As Decimal, ByVal Fhyo2_2Kingaku16A As Decimal, ByVal Fhyo2_2Kingaku16B As Decimal, ByVal Fhyo2_2Kingaku16C As Decimal, ByVal Fhyo2_2Kingaku16D As Decimal, ByVal Fhyo2_2Kingaku17A As Decimal, ByVal Fhyo2_2Kingaku17B As Decimal, ByVal Fhyo2_2Kingaku17C As Decimal, ByVal Fhyo2_2Kingaku17D As Decimal, ByVal Fhyo2_2Kingaku18A As Decimal, ByVal Fhyo2_2Kingaku18B As Decimal, ByVal Fhyo2_2Kingaku18C As Decimal, ByVal Fhyo2_2Kingaku18D As Decimal, ByVal Fhyo2_2Kingaku19A As Decimal, ByVal Fhyo2_2Kingaku19B As Decimal, ByVal Fhyo2_2Kingaku19C As Decimal, ByVal Fhyo2_2Kingaku19D As Decimal, ByVal Fhyo2_2Kingaku20A As Decimal, ByVal Fhyo2_2Kingaku20B As Decimal, ByVal Fhyo2_2Kingaku20C As Decimal, ByVal Fhyo2_2Kingaku20D As Decimal, ByVal Fhyo2_2Kingaku21A As Decimal, ByVal Fhyo2_2Kingaku21B As Decimal, ByVal Fhyo2_2Kingaku21C As Decimal, ByVal Fhyo2_2Kingaku21D As Decimal, ByVal Fhyo2_2Kingaku22A As Decimal, ByVal Fhyo2_2Kingaku22AKbn As Boolean, ByVal Fhyo2_2Kingaku22B As Decimal, ByVal Fhyo2_2Kingaku22BKbn As Boolean, ByVal Fhyo2_2Kingaku22C As Decimal, ByVal Fhyo2_2Kingaku22CKbn As Boolean, ByVal Fhyo2_2Kingaku22D As Decimal, ByVal Fhyo2_2Kingaku23A As Decimal, ByVal Fhyo2_2Kingaku23AKbn As Boolean, ByVal Fhyo2_2Kingaku23B As Decimal, ByVal Fhyo2_2Kingaku23BKbn As Boolean, ByVal Fhyo2_2Kingaku23C As Decimal, ByVal Fhyo2_2Kingaku23CKbn As Boolean, ByVal Fhyo2_2Kingaku23D As Decimal, ByVal Fhyo2_2Kingaku24A As Decimal, ByVal Fhyo2_2Kingaku24B As Decimal, ByVal Fhyo2_2Kingaku24C As Decimal, ByVal Fhyo2_2Kingaku24D As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As T_ShzV272Fhyo2_2IppanRow
            Dim rowT_ShzV272Fhyo2_2IppanRow As T_ShzV272Fhyo2_2IppanRow = CType(Me.NewRow,T_ShzV272Fhyo2_2IppanRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo2_2Kingaku1A, Fhyo2_2Kingaku1AKbn, Fhyo2_2Kingaku1B, Fhyo2_2Kingaku1BKbn, Fhyo2_2Kingaku1C, Fhyo2_2Kingaku1CKbn, Fhyo2_2Kingaku1D, Fhyo2_2Kingaku2D, Fhyo2_2Kingaku3D, Fhyo2_2Kingaku4D, Fhyo2_2Kingaku5D, Fhyo2_2Kingaku6D, Fhyo2_2Kingaku7D, KazeiUriageRate, KazeiUriageRateKbn, Fhyo2_2Kingaku8A, Fhyo2_2Kingaku8AKbn, Fhyo2_2Kingaku8B, Fhyo2_2Kingaku8BKbn, Fhyo2_2Kingaku8C, Fhyo2_2Kingaku8CKbn, Fhyo2_2Kingaku8D, Fhyo2_2Kingaku9A, Fhyo2_2Kingaku9AKbn, Fhyo2_2Kingaku9B, Fhyo2_2Kingaku9BKbn, Fhyo2_2Kingaku9C, Fhyo2_2Kingaku9CKbn, Fhyo2_2Kingaku9D, Fhyo2_2Kingaku10C, Fhyo2_2Kingaku10D, Fhyo2_2Kingaku11C, Fhyo2_2Kingaku11CKbn, Fhyo2_2Kingaku11D, Fhyo2_2Kingaku12A, Fhyo2_2Kingaku12B, Fhyo2_2Kingaku12C, Fhyo2_2Kingaku12D, Fhyo2_2Kingaku13A, Fhyo2_2Kingaku13B, Fhyo2_2Kingaku13C, Fhyo2_2Kingaku13D, Fhyo2_2Kingaku14A, Fhyo2_2Kingaku14B, Fhyo2_2Kingaku14C, Fhyo2_2Kingaku14D, Fhyo2_2Kingaku15A, Fhyo2_2Kingaku15B, Fhyo2_2Kingaku15C, Fhyo2_2Kingaku15D, Fhyo2_2Kingaku16A, Fhyo2_2Kingaku16B, Fhyo2_2Kingaku16C, Fhyo2_2Kingaku16D, Fhyo2_2Kingaku17A, Fhyo2_2Kingaku17B, Fhyo2_2Kingaku17C, Fhyo2_2Kingaku17D, Fhyo2_2Kingaku18A, Fhyo2_2Kingaku18B, Fhyo2_2Kingaku18C, Fhyo2_2Kingaku18D, Fhyo2_2Kingaku19A, Fhyo2_2Kingaku19B, Fhyo2_2Kingaku19C, Fhyo2_2Kingaku19D, Fhyo2_2Kingaku20A, Fhyo2_2Kingaku20B, Fhyo2_2Kingaku20C, Fhyo2_2Kingaku20D, Fhyo2_2Kingaku21A, Fhyo2_2Kingaku21B, Fhyo2_2Kingaku21C, Fhyo2_2Kingaku21D, Fhyo2_2Kingaku22A, Fhyo2_2Kingaku22AKbn, Fhyo2_2Kingaku22B, Fhyo2_2Kingaku22BKbn, Fhyo2_2Kingaku22C, Fhyo2_2Kingaku22CKbn, Fhyo2_2Kingaku22D, Fhyo2_2Kingaku23A, Fhyo2_2Kingaku23AKbn, Fhyo2_2Kingaku23B, Fhyo2_2Kingaku23BKbn, Fhyo2_2Kingaku23C, Fhyo2_2Kingaku23CKbn, Fhyo2_2Kingaku23D, Fhyo2_2Kingaku24A, Fhyo2_2Kingaku24B, Fhyo2_2Kingaku24C, Fhyo2_2Kingaku24D, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzV272Fhyo2_2IppanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzV272Fhyo2_2IppanRow)
            Return rowT_ShzV272Fhyo2_2IppanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzV272Fhyo2_2IppanRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzV272Fhyo2_2IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzV272Fhyo2_2IppanDataTable = CType(MyBase.Clone,T_ShzV272Fhyo2_2IppanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzV272Fhyo2_2IppanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo2_2Kingaku1A = MyBase.Columns("Fhyo2_2Kingaku1A")
            Me.columnFhyo2_2Kingaku1AKbn = MyBase.Columns("Fhyo2_2Kingaku1AKbn")
            Me.columnFhyo2_2Kingaku1B = MyBase.Columns("Fhyo2_2Kingaku1B")
            Me.columnFhyo2_2Kingaku1BKbn = MyBase.Columns("Fhyo2_2Kingaku1BKbn")
            Me.columnFhyo2_2Kingaku1C = MyBase.Columns("Fhyo2_2Kingaku1C")
            Me.columnFhyo2_2Kingaku1CKbn = MyBase.Columns("Fhyo2_2Kingaku1CKbn")
            Me.columnFhyo2_2Kingaku1D = MyBase.Columns("Fhyo2_2Kingaku1D")
            Me.columnFhyo2_2Kingaku2D = MyBase.Columns("Fhyo2_2Kingaku2D")
            Me.columnFhyo2_2Kingaku3D = MyBase.Columns("Fhyo2_2Kingaku3D")
            Me.columnFhyo2_2Kingaku4D = MyBase.Columns("Fhyo2_2Kingaku4D")
            Me.columnFhyo2_2Kingaku5D = MyBase.Columns("Fhyo2_2Kingaku5D")
            Me.columnFhyo2_2Kingaku6D = MyBase.Columns("Fhyo2_2Kingaku6D")
            Me.columnFhyo2_2Kingaku7D = MyBase.Columns("Fhyo2_2Kingaku7D")
            Me.columnKazeiUriageRate = MyBase.Columns("KazeiUriageRate")
            Me.columnKazeiUriageRateKbn = MyBase.Columns("KazeiUriageRateKbn")
            Me.columnFhyo2_2Kingaku8A = MyBase.Columns("Fhyo2_2Kingaku8A")
            Me.columnFhyo2_2Kingaku8AKbn = MyBase.Columns("Fhyo2_2Kingaku8AKbn")
            Me.columnFhyo2_2Kingaku8B = MyBase.Columns("Fhyo2_2Kingaku8B")
            Me.columnFhyo2_2Kingaku8BKbn = MyBase.Columns("Fhyo2_2Kingaku8BKbn")
            Me.columnFhyo2_2Kingaku8C = MyBase.Columns("Fhyo2_2Kingaku8C")
            Me.columnFhyo2_2Kingaku8CKbn = MyBase.Columns("Fhyo2_2Kingaku8CKbn")
            Me.columnFhyo2_2Kingaku8D = MyBase.Columns("Fhyo2_2Kingaku8D")
            Me.columnFhyo2_2Kingaku9A = MyBase.Columns("Fhyo2_2Kingaku9A")
            Me.columnFhyo2_2Kingaku9AKbn = MyBase.Columns("Fhyo2_2Kingaku9AKbn")
            Me.columnFhyo2_2Kingaku9B = MyBase.Columns("Fhyo2_2Kingaku9B")
            Me.columnFhyo2_2Kingaku9BKbn = MyBase.Columns("Fhyo2_2Kingaku9BKbn")
            Me.columnFhyo2_2Kingaku9C = MyBase.Columns("Fhyo2_2Kingaku9C")
            Me.columnFhyo2_2Kingaku9CKbn = MyBase.Columns("Fhyo2_2Kingaku9CKbn")
            Me.columnFhyo2_2Kingaku9D = MyBase.Columns("Fhyo2_2Kingaku9D")
            Me.columnFhyo2_2Kingaku10C = MyBase.Columns("Fhyo2_2Kingaku10C")
            Me.columnFhyo2_2Kingaku10D = MyBase.Columns("Fhyo2_2Kingaku10D")
            Me.columnFhyo2_2Kingaku11C = MyBase.Columns("Fhyo2_2Kingaku11C")
            Me.columnFhyo2_2Kingaku11CKbn = MyBase.Columns("Fhyo2_2Kingaku11CKbn")
            Me.columnFhyo2_2Kingaku11D = MyBase.Columns("Fhyo2_2Kingaku11D")
            Me.columnFhyo2_2Kingaku12A = MyBase.Columns("Fhyo2_2Kingaku12A")
            Me.columnFhyo2_2Kingaku12B = MyBase.Columns("Fhyo2_2Kingaku12B")
            Me.columnFhyo2_2Kingaku12C = MyBase.Columns("Fhyo2_2Kingaku12C")
            Me.columnFhyo2_2Kingaku12D = MyBase.Columns("Fhyo2_2Kingaku12D")
            Me.columnFhyo2_2Kingaku13A = MyBase.Columns("Fhyo2_2Kingaku13A")
            Me.columnFhyo2_2Kingaku13B = MyBase.Columns("Fhyo2_2Kingaku13B")
            Me.columnFhyo2_2Kingaku13C = MyBase.Columns("Fhyo2_2Kingaku13C")
            Me.columnFhyo2_2Kingaku13D = MyBase.Columns("Fhyo2_2Kingaku13D")
            Me.columnFhyo2_2Kingaku14A = MyBase.Columns("Fhyo2_2Kingaku14A")
            Me.columnFhyo2_2Kingaku14B = MyBase.Columns("Fhyo2_2Kingaku14B")
            Me.columnFhyo2_2Kingaku14C = MyBase.Columns("Fhyo2_2Kingaku14C")
            Me.columnFhyo2_2Kingaku14D = MyBase.Columns("Fhyo2_2Kingaku14D")
            Me.columnFhyo2_2Kingaku15A = MyBase.Columns("Fhyo2_2Kingaku15A")
            Me.columnFhyo2_2Kingaku15B = MyBase.Columns("Fhyo2_2Kingaku15B")
            Me.columnFhyo2_2Kingaku15C = MyBase.Columns("Fhyo2_2Kingaku15C")
            Me.columnFhyo2_2Kingaku15D = MyBase.Columns("Fhyo2_2Kingaku15D")
            Me.columnFhyo2_2Kingaku16A = MyBase.Columns("Fhyo2_2Kingaku16A")
            Me.columnFhyo2_2Kingaku16B = MyBase.Columns("Fhyo2_2Kingaku16B")
            Me.columnFhyo2_2Kingaku16C = MyBase.Columns("Fhyo2_2Kingaku16C")
            Me.columnFhyo2_2Kingaku16D = MyBase.Columns("Fhyo2_2Kingaku16D")
            Me.columnFhyo2_2Kingaku17A = MyBase.Columns("Fhyo2_2Kingaku17A")
            Me.columnFhyo2_2Kingaku17B = MyBase.Columns("Fhyo2_2Kingaku17B")
            Me.columnFhyo2_2Kingaku17C = MyBase.Columns("Fhyo2_2Kingaku17C")
            Me.columnFhyo2_2Kingaku17D = MyBase.Columns("Fhyo2_2Kingaku17D")
            Me.columnFhyo2_2Kingaku18A = MyBase.Columns("Fhyo2_2Kingaku18A")
            Me.columnFhyo2_2Kingaku18B = MyBase.Columns("Fhyo2_2Kingaku18B")
            Me.columnFhyo2_2Kingaku18C = MyBase.Columns("Fhyo2_2Kingaku18C")
            Me.columnFhyo2_2Kingaku18D = MyBase.Columns("Fhyo2_2Kingaku18D")
            Me.columnFhyo2_2Kingaku19A = MyBase.Columns("Fhyo2_2Kingaku19A")
            Me.columnFhyo2_2Kingaku19B = MyBase.Columns("Fhyo2_2Kingaku19B")
            Me.columnFhyo2_2Kingaku19C = MyBase.Columns("Fhyo2_2Kingaku19C")
            Me.columnFhyo2_2Kingaku19D = MyBase.Columns("Fhyo2_2Kingaku19D")
            Me.columnFhyo2_2Kingaku20A = MyBase.Columns("Fhyo2_2Kingaku20A")
            Me.columnFhyo2_2Kingaku20B = MyBase.Columns("Fhyo2_2Kingaku20B")
            Me.columnFhyo2_2Kingaku20C = MyBase.Columns("Fhyo2_2Kingaku20C")
            Me.columnFhyo2_2Kingaku20D = MyBase.Columns("Fhyo2_2Kingaku20D")
            Me.columnFhyo2_2Kingaku21A = MyBase.Columns("Fhyo2_2Kingaku21A")
            Me.columnFhyo2_2Kingaku21B = MyBase.Columns("Fhyo2_2Kingaku21B")
            Me.columnFhyo2_2Kingaku21C = MyBase.Columns("Fhyo2_2Kingaku21C")
            Me.columnFhyo2_2Kingaku21D = MyBase.Columns("Fhyo2_2Kingaku21D")
            Me.columnFhyo2_2Kingaku22A = MyBase.Columns("Fhyo2_2Kingaku22A")
            Me.columnFhyo2_2Kingaku22AKbn = MyBase.Columns("Fhyo2_2Kingaku22AKbn")
            Me.columnFhyo2_2Kingaku22B = MyBase.Columns("Fhyo2_2Kingaku22B")
            Me.columnFhyo2_2Kingaku22BKbn = MyBase.Columns("Fhyo2_2Kingaku22BKbn")
            Me.columnFhyo2_2Kingaku22C = MyBase.Columns("Fhyo2_2Kingaku22C")
            Me.columnFhyo2_2Kingaku22CKbn = MyBase.Columns("Fhyo2_2Kingaku22CKbn")
            Me.columnFhyo2_2Kingaku22D = MyBase.Columns("Fhyo2_2Kingaku22D")
            Me.columnFhyo2_2Kingaku23A = MyBase.Columns("Fhyo2_2Kingaku23A")
            Me.columnFhyo2_2Kingaku23AKbn = MyBase.Columns("Fhyo2_2Kingaku23AKbn")
            Me.columnFhyo2_2Kingaku23B = MyBase.Columns("Fhyo2_2Kingaku23B")
            Me.columnFhyo2_2Kingaku23BKbn = MyBase.Columns("Fhyo2_2Kingaku23BKbn")
            Me.columnFhyo2_2Kingaku23C = MyBase.Columns("Fhyo2_2Kingaku23C")
            Me.columnFhyo2_2Kingaku23CKbn = MyBase.Columns("Fhyo2_2Kingaku23CKbn")
            Me.columnFhyo2_2Kingaku23D = MyBase.Columns("Fhyo2_2Kingaku23D")
            Me.columnFhyo2_2Kingaku24A = MyBase.Columns("Fhyo2_2Kingaku24A")
            Me.columnFhyo2_2Kingaku24B = MyBase.Columns("Fhyo2_2Kingaku24B")
            Me.columnFhyo2_2Kingaku24C = MyBase.Columns("Fhyo2_2Kingaku24C")
            Me.columnFhyo2_2Kingaku24D = MyBase.Columns("Fhyo2_2Kingaku24D")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
