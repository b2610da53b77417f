Option Strict Off
Option Explicit On

Partial Public Class ShzV272Fhyo1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272Fhyo1IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzV272Fhyo1IppanRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_1A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_1B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_1C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_1CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_1D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_2C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_2CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku1_2D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku2A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku2AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku2B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku2BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku2C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku2CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku2D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku3A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku3AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku3B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku3BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku3C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku3CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku3D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku4A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku4AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku4B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku4BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku4C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku4CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku4D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5_1A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5_1B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5_1C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5_1D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5_2C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku5_2D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku6A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku6B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku6C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku6D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku7A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku7B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku7C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku7D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku8A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku8B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku8C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku8D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku9A As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku9B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku9C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku9D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku10D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku11B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku11BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku11C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku11CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku11D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku12B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku12BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku12C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku12CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku12D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku13D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku14B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku14C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku14D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku15B As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku15C As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku15D As Global.System.Data.DataColumn
        
        Private columnFhyo1Kingaku16D As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ShzV272Fhyo1IppanRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal Fhyo1Kingaku1A As Decimal,  _
                    ByVal Fhyo1Kingaku1AKbn As Boolean,  _
                    ByVal Fhyo1Kingaku1B As Decimal,  _
                    ByVal Fhyo1Kingaku1BKbn As Boolean,  _
                    ByVal Fhyo1Kingaku1C As Decimal,  _
                    ByVal Fhyo1Kingaku1CKbn As Boolean,  _
                    ByVal Fhyo1Kingaku1D As Decimal,  _
                    ByVal Fhyo1Kingaku1_1A As Decimal,  _
                    ByVal Fhyo1Kingaku1_1AKbn As Boolean,  _
                    ByVal Fhyo1Kingaku1_1B As Decimal,  _
                    ByVal Fhyo1Kingaku1_1BKbn As Boolean,  _
                    ByVal Fhyo1Kingaku1_1C As Decimal,  _
                    ByVal Fhyo1Kingaku1_1CKbn As Boolean,  _
                    ByVal Fhyo1Kingaku1_1D As Decimal,  _
                    ByVal Fhyo1Kingaku1_2C As Decimal,  _
                    ByVal Fhyo1Kingaku1_2CKbn As Boolean,  _
                    ByVal Fhyo1Kingaku1_2D As Decimal,  _
                    ByVal Fhyo1Kingaku2A As Decimal,  _
                    ByVal Fhyo1Kingaku2AKbn As Boolean,  _
                    ByVal Fhyo1Kingaku2B As Decimal,  _
                    ByVal Fhyo1Kingaku2BKbn As Boolean,  _
                    ByVal Fhyo1Kingaku2C As Decimal,  _
                    ByVal Fhyo1Kingaku2CKbn As Boolean,  _
                    ByVal Fhyo1Kingaku2D As Decimal,  _
                    ByVal Fhyo1Kingaku3A As Decimal,  _
                    ByVal Fhyo1Kingaku3AKbn As Boolean,  _
                    ByVal Fhyo1Kingaku3B As Decimal,  _
                    ByVal Fhyo1Kingaku3BKbn As Boolean,  _
                    ByVal Fhyo1Kingaku3C As Decimal,  _
                    ByVal Fhyo1Kingaku3CKbn As Boolean,  _
                    ByVal Fhyo1Kingaku3D As Decimal,  _
                    ByVal Fhyo1Kingaku4A As Decimal,  _
                    ByVal Fhyo1Kingaku4AKbn As Boolean,  _
                    ByVal Fhyo1Kingaku4B As Decimal,  _
                    ByVal Fhyo1Kingaku4BKbn As Boolean,  _
                    ByVal Fhyo1Kingaku4C As Decimal,  _
                    ByVal Fhyo1Kingaku4CKbn As Boolean,  _
                    ByVal Fhyo1Kingaku4D As Decimal,  _
                    ByVal Fhyo1Kingaku5A As Decimal,  _
                    ByVal Fhyo1Kingaku5AKbn As Boolean,  _
                    ByVal Fhyo1Kingaku5B As Decimal,  _
                    ByVal Fhyo1Kingaku5BKbn As Boolean,  _
                    ByVal Fhyo1Kingaku5C As Decimal,  _
                    ByVal Fhyo1Kingaku5CKbn As Boolean,  _
                    ByVal Fhyo1Kingaku5D As Decimal,  _
                    ByVal Fhyo1Kingaku5_1A As Decimal,  _
                    ByVal Fhyo1Kingaku5_1B As Decimal,  _
                    ByVal Fhyo1Kingaku5_1C As Decimal,  _
                    ByVal Fhyo1Kingaku5_1D As Decimal,  _
                    ByVal Fhyo1Kingaku5_2C As Decimal,  _
                    ByVal Fhyo1Kingaku5_2D As Decimal,  _
                    ByVal Fhyo1Kingaku6A As Decimal,  _
                    ByVal Fhyo1Kingaku6B As Decimal,  _
                    ByVal Fhyo1Kingaku6C As Decimal,  _
                    ByVal Fhyo1Kingaku6D As Decimal,  _
                    ByVal Fhyo1Kingaku7A As Decimal,  _
                    ByVal Fhyo1Kingaku7B As Decimal,  _
                    ByVal Fhyo1Kingaku7C As Decimal,  _
                    ByVal Fhyo1Kingaku7D As Decimal,  _
                    ByVal Fhyo1Kingaku8A As Decimal,  _
                    ByVal Fhyo1Kingaku8B As Decimal,  _
                    ByVal Fhyo1Kingaku8C As Decimal,  _
                    ByVal Fhyo1Kingaku8D As Decimal,  _
                    ByVal Fhyo1Kingaku9A As Decimal,  _
                    ByVal Fhyo1Kingaku9B As Decimal,  _
                    ByVal Fhyo1Kingaku9C As Decimal,  _
                    ByVal Fhyo1Kingaku9D As Decimal,  _
                    ByVal Fhyo1Kingaku10D As Decimal,  _
                    ByVal Fhyo1Kingaku11B As Decimal,  _
                    ByVal Fhyo1Kingaku11BKbn As Boolean,  _
                    ByVal Fhyo1Kingaku11C As Decimal,  _
                    ByVal Fhyo1Kingaku11CKbn As Boolean,  _
                    ByVal Fhyo1Kingaku11D As Decimal,  _
                    ByVal Fhyo1Kingaku12B As Decimal,  _
                    ByVal Fhyo1Kingaku12BKbn As Boolean,  _
                    ByVal Fhyo1Kingaku12C As Decimal,  _
                    ByVal Fhyo1Kingaku12CKbn As Boolean,  _
                    ByVal Fhyo1Kingaku12D As Decimal,  _
                    ByVal Fhyo1Kingaku13D As Decimal,  _
                    ByVal Fhyo1Kingaku14B As Decimal,  _
                    ByVal Fhyo1Kingaku14C As Decimal,  _
                    ByVal Fhyo1Kingaku14D As Decimal,  _
                    ByVal Fhyo1Kingaku15B As Decimal,  _
                    ByVal Fhyo1Kingaku15C As Decimal,  _
                    ByVal Fhyo1Kingaku15D As Decimal,  _
                    ByVal Fhyo1Kingaku16D As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzV272Fhyo1IppanRow
            Dim rowT_ShzV272Fhyo1IppanRow As T_ShzV272Fhyo1IppanRow = CType(Me.NewRow,T_ShzV272Fhyo1IppanRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo1Kingaku1A, Fhyo1Kingaku1AKbn, Fhyo1Kingaku1B, Fhyo1Kingaku1BKbn, Fhyo1Kingaku1C, Fhyo1Kingaku1CKbn, Fhyo1Kingaku1D, Fhyo1Kingaku1_1A, Fhyo1Kingaku1_1AKbn, Fhyo1Kingaku1_1B, Fhyo1Kingaku1_1BKbn, Fhyo1Kingaku1_1C, Fhyo1Kingaku1_1CKbn, Fhyo1Kingaku1_1D, Fhyo1Kingaku1_2C, Fhyo1Kingaku1_2CKbn, Fhyo1Kingaku1_2D, Fhyo1Kingaku2A, Fhyo1Kingaku2AKbn, Fhyo1Kingaku2B, Fhyo1Kingaku2BKbn, Fhyo1Kingaku2C, Fhyo1Kingaku2CKbn, Fhyo1Kingaku2D, Fhyo1Kingaku3A, Fhyo1Kingaku3AKbn, Fhyo1Kingaku3B, Fhyo1Kingaku3BKbn, Fhyo1Kingaku3C, Fhyo1Kingaku3CKbn, Fhyo1Kingaku3D, Fhyo1Kingaku4A, Fhyo1Kingaku4AKbn, Fhyo1Kingaku4B, Fhyo1Kingaku4BKbn, Fhyo1Kingaku4C, Fhyo1Kingaku4CKbn, Fhyo1Kingaku4D, Fhyo1Kingaku5A, Fhyo1Kingaku5AKbn, Fhyo1Kingaku5B, Fhyo1Kingaku5BKbn, Fhyo1Kingaku5C, Fhyo1Kingaku5CKbn, Fhyo1Kingaku5D, Fhyo1Kingaku5_1A, Fhyo1Kingaku5_1B, Fhyo1Kingaku5_1C, Fhyo1Kingaku5_1D, Fhyo1Kingaku5_2C, Fhyo1Kingaku5_2D, Fhyo1Kingaku6A, Fhyo1Kingaku6B, Fhyo1Kingaku6C, Fhyo1Kingaku6D, Fhyo1Kingaku7A, Fhyo1Kingaku7B, Fhyo1Kingaku7C, Fhyo1Kingaku7D, Fhyo1Kingaku8A, Fhyo1Kingaku8B, Fhyo1Kingaku8C, Fhyo1Kingaku8D, Fhyo1Kingaku9A, Fhyo1Kingaku9B, Fhyo1Kingaku9C, Fhyo1Kingaku9D, Fhyo1Kingaku10D, Fhyo1Kingaku11B, Fhyo1Kingaku11BKbn, Fhyo1Kingaku11C, Fhyo1Kingaku11CKbn, Fhyo1Kingaku11D, Fhyo1Kingaku12B, Fhyo1Kingaku12BKbn, Fhyo1Kingaku12C, Fhyo1Kingaku12CKbn, Fhyo1Kingaku12D, Fhyo1Kingaku13D, Fhyo1Kingaku14B, Fhyo1Kingaku14C, Fhyo1Kingaku14D, Fhyo1Kingaku15B, Fhyo1Kingaku15C, Fhyo1Kingaku15D, Fhyo1Kingaku16D, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzV272Fhyo1IppanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzV272Fhyo1IppanRow)
            Return rowT_ShzV272Fhyo1IppanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzV272Fhyo1IppanRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzV272Fhyo1IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzV272Fhyo1IppanDataTable = CType(MyBase.Clone,T_ShzV272Fhyo1IppanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzV272Fhyo1IppanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo1Kingaku1A = MyBase.Columns("Fhyo1Kingaku1A")
            Me.columnFhyo1Kingaku1AKbn = MyBase.Columns("Fhyo1Kingaku1AKbn")
            Me.columnFhyo1Kingaku1B = MyBase.Columns("Fhyo1Kingaku1B")
            Me.columnFhyo1Kingaku1BKbn = MyBase.Columns("Fhyo1Kingaku1BKbn")
            Me.columnFhyo1Kingaku1C = MyBase.Columns("Fhyo1Kingaku1C")
            Me.columnFhyo1Kingaku1CKbn = MyBase.Columns("Fhyo1Kingaku1CKbn")
            Me.columnFhyo1Kingaku1D = MyBase.Columns("Fhyo1Kingaku1D")
            Me.columnFhyo1Kingaku1_1A = MyBase.Columns("Fhyo1Kingaku1_1A")
            Me.columnFhyo1Kingaku1_1AKbn = MyBase.Columns("Fhyo1Kingaku1_1AKbn")
            Me.columnFhyo1Kingaku1_1B = MyBase.Columns("Fhyo1Kingaku1_1B")
            Me.columnFhyo1Kingaku1_1BKbn = MyBase.Columns("Fhyo1Kingaku1_1BKbn")
            Me.columnFhyo1Kingaku1_1C = MyBase.Columns("Fhyo1Kingaku1_1C")
            Me.columnFhyo1Kingaku1_1CKbn = MyBase.Columns("Fhyo1Kingaku1_1CKbn")
            Me.columnFhyo1Kingaku1_1D = MyBase.Columns("Fhyo1Kingaku1_1D")
            Me.columnFhyo1Kingaku1_2C = MyBase.Columns("Fhyo1Kingaku1_2C")
            Me.columnFhyo1Kingaku1_2CKbn = MyBase.Columns("Fhyo1Kingaku1_2CKbn")
            Me.columnFhyo1Kingaku1_2D = MyBase.Columns("Fhyo1Kingaku1_2D")
            Me.columnFhyo1Kingaku2A = MyBase.Columns("Fhyo1Kingaku2A")
            Me.columnFhyo1Kingaku2AKbn = MyBase.Columns("Fhyo1Kingaku2AKbn")
            Me.columnFhyo1Kingaku2B = MyBase.Columns("Fhyo1Kingaku2B")
            Me.columnFhyo1Kingaku2BKbn = MyBase.Columns("Fhyo1Kingaku2BKbn")
            Me.columnFhyo1Kingaku2C = MyBase.Columns("Fhyo1Kingaku2C")
            Me.columnFhyo1Kingaku2CKbn = MyBase.Columns("Fhyo1Kingaku2CKbn")
            Me.columnFhyo1Kingaku2D = MyBase.Columns("Fhyo1Kingaku2D")
            Me.columnFhyo1Kingaku3A = MyBase.Columns("Fhyo1Kingaku3A")
            Me.columnFhyo1Kingaku3AKbn = MyBase.Columns("Fhyo1Kingaku3AKbn")
            Me.columnFhyo1Kingaku3B = MyBase.Columns("Fhyo1Kingaku3B")
            Me.columnFhyo1Kingaku3BKbn = MyBase.Columns("Fhyo1Kingaku3BKbn")
            Me.columnFhyo1Kingaku3C = MyBase.Columns("Fhyo1Kingaku3C")
            Me.columnFhyo1Kingaku3CKbn = MyBase.Columns("Fhyo1Kingaku3CKbn")
            Me.columnFhyo1Kingaku3D = MyBase.Columns("Fhyo1Kingaku3D")
            Me.columnFhyo1Kingaku4A = MyBase.Columns("Fhyo1Kingaku4A")
            Me.columnFhyo1Kingaku4AKbn = MyBase.Columns("Fhyo1Kingaku4AKbn")
            Me.columnFhyo1Kingaku4B = MyBase.Columns("Fhyo1Kingaku4B")
            Me.columnFhyo1Kingaku4BKbn = MyBase.Columns("Fhyo1Kingaku4BKbn")
            Me.columnFhyo1Kingaku4C = MyBase.Columns("Fhyo1Kingaku4C")
            Me.columnFhyo1Kingaku4CKbn = MyBase.Columns("Fhyo1Kingaku4CKbn")
            Me.columnFhyo1Kingaku4D = MyBase.Columns("Fhyo1Kingaku4D")
            Me.columnFhyo1Kingaku5A = MyBase.Columns("Fhyo1Kingaku5A")
            Me.columnFhyo1Kingaku5AKbn = MyBase.Columns("Fhyo1Kingaku5AKbn")
            Me.columnFhyo1Kingaku5B = MyBase.Columns("Fhyo1Kingaku5B")
            Me.columnFhyo1Kingaku5BKbn = MyBase.Columns("Fhyo1Kingaku5BKbn")
            Me.columnFhyo1Kingaku5C = MyBase.Columns("Fhyo1Kingaku5C")
            Me.columnFhyo1Kingaku5CKbn = MyBase.Columns("Fhyo1Kingaku5CKbn")
            Me.columnFhyo1Kingaku5D = MyBase.Columns("Fhyo1Kingaku5D")
            Me.columnFhyo1Kingaku5_1A = MyBase.Columns("Fhyo1Kingaku5_1A")
            Me.columnFhyo1Kingaku5_1B = MyBase.Columns("Fhyo1Kingaku5_1B")
            Me.columnFhyo1Kingaku5_1C = MyBase.Columns("Fhyo1Kingaku5_1C")
            Me.columnFhyo1Kingaku5_1D = MyBase.Columns("Fhyo1Kingaku5_1D")
            Me.columnFhyo1Kingaku5_2C = MyBase.Columns("Fhyo1Kingaku5_2C")
            Me.columnFhyo1Kingaku5_2D = MyBase.Columns("Fhyo1Kingaku5_2D")
            Me.columnFhyo1Kingaku6A = MyBase.Columns("Fhyo1Kingaku6A")
            Me.columnFhyo1Kingaku6B = MyBase.Columns("Fhyo1Kingaku6B")
            Me.columnFhyo1Kingaku6C = MyBase.Columns("Fhyo1Kingaku6C")
            Me.columnFhyo1Kingaku6D = MyBase.Columns("Fhyo1Kingaku6D")
            Me.columnFhyo1Kingaku7A = MyBase.Columns("Fhyo1Kingaku7A")
            Me.columnFhyo1Kingaku7B = MyBase.Columns("Fhyo1Kingaku7B")
            Me.columnFhyo1Kingaku7C = MyBase.Columns("Fhyo1Kingaku7C")
            Me.columnFhyo1Kingaku7D = MyBase.Columns("Fhyo1Kingaku7D")
            Me.columnFhyo1Kingaku8A = MyBase.Columns("Fhyo1Kingaku8A")
            Me.columnFhyo1Kingaku8B = MyBase.Columns("Fhyo1Kingaku8B")
            Me.columnFhyo1Kingaku8C = MyBase.Columns("Fhyo1Kingaku8C")
            Me.columnFhyo1Kingaku8D = MyBase.Columns("Fhyo1Kingaku8D")
            Me.columnFhyo1Kingaku9A = MyBase.Columns("Fhyo1Kingaku9A")
            Me.columnFhyo1Kingaku9B = MyBase.Columns("Fhyo1Kingaku9B")
            Me.columnFhyo1Kingaku9C = MyBase.Columns("Fhyo1Kingaku9C")
            Me.columnFhyo1Kingaku9D = MyBase.Columns("Fhyo1Kingaku9D")
            Me.columnFhyo1Kingaku10D = MyBase.Columns("Fhyo1Kingaku10D")
            Me.columnFhyo1Kingaku11B = MyBase.Columns("Fhyo1Kingaku11B")
            Me.columnFhyo1Kingaku11BKbn = MyBase.Columns("Fhyo1Kingaku11BKbn")
            Me.columnFhyo1Kingaku11C = MyBase.Columns("Fhyo1Kingaku11C")
            Me.columnFhyo1Kingaku11CKbn = MyBase.Columns("Fhyo1Kingaku11CKbn")
            Me.columnFhyo1Kingaku11D = MyBase.Columns("Fhyo1Kingaku11D")
            Me.columnFhyo1Kingaku12B = MyBase.Columns("Fhyo1Kingaku12B")
            Me.columnFhyo1Kingaku12BKbn = MyBase.Columns("Fhyo1Kingaku12BKbn")
            Me.columnFhyo1Kingaku12C = MyBase.Columns("Fhyo1Kingaku12C")
            Me.columnFhyo1Kingaku12CKbn = MyBase.Columns("Fhyo1Kingaku12CKbn")
            Me.columnFhyo1Kingaku12D = MyBase.Columns("Fhyo1Kingaku12D")
            Me.columnFhyo1Kingaku13D = MyBase.Columns("Fhyo1Kingaku13D")
            Me.columnFhyo1Kingaku14B = MyBase.Columns("Fhyo1Kingaku14B")
            Me.columnFhyo1Kingaku14C = MyBase.Columns("Fhyo1Kingaku14C")
            Me.columnFhyo1Kingaku14D = MyBase.Columns("Fhyo1Kingaku14D")
            Me.columnFhyo1Kingaku15B = MyBase.Columns("Fhyo1Kingaku15B")
            Me.columnFhyo1Kingaku15C = MyBase.Columns("Fhyo1Kingaku15C")
            Me.columnFhyo1Kingaku15D = MyBase.Columns("Fhyo1Kingaku15D")
            Me.columnFhyo1Kingaku16D = MyBase.Columns("Fhyo1Kingaku16D")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
