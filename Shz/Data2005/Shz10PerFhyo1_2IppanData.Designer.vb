Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo1_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo1_2IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerFhyo1_2IppanRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1A As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1_1A As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1_1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1_1B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1_1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1_1C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1_1CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1_1X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1_2C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1_2CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku1_2X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku2A As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku2AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku2B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku2BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku2C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku2CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku2X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku3A As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku3AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku3B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku3BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku3C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku3CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku3X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku4A As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku4AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku4B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku4BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku4C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku4CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku4X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku5A As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku5AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku5B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku5BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku5C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku5CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku5X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku5_1A As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku5_1B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku5_1C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku5_1X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku5_2C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku5_2X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku6A As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku6B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku6C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku6X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku7A As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku7B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku7C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku7X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku8A As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku8B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku8C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku8X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku9A As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku9B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku9C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku9X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku11B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku11BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku11C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku11CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku11X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku12B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku12BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku12C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku12CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku12X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku13B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku13C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku13X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku14B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku14C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku14X As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku15B As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku15C As Global.System.Data.DataColumn
        
        Private columnFhyo1_2Kingaku15X As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_Shz10PerFhyo1_2IppanRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal Fhyo1_2Kingaku1A As Decimal, ByVal Fhyo1_2Kingaku1AKbn As Boolean, ByVal Fhyo1_2Kingaku1B As Decimal, ByVal Fhyo1_2Kingaku1BKbn As Boolean, ByVal Fhyo1_2Kingaku1C As Decimal, ByVal Fhyo1_2Kingaku1CKbn As Boolean, ByVal Fhyo1_2Kingaku1X As Decimal, ByVal Fhyo1_2Kingaku1_1A As Decimal, ByVal Fhyo1_2Kingaku1_1AKbn As Boolean, ByVal Fhyo1_2Kingaku1_1B As Decimal, ByVal Fhyo1_2Kingaku1_1BKbn As Boolean, ByVal Fhyo1_2Kingaku1_1C As Decimal, ByVal Fhyo1_2Kingaku1_1CKbn As Boolean, ByVal Fhyo1_2Kingaku1_1X As Decimal, ByVal Fhyo1_2Kingaku1_2C As Decimal, ByVal Fhyo1_2Kingaku1_2CKbn As Boolean, ByVal Fhyo1_2Kingaku1_2X As Decimal, ByVal Fhyo1_2Kingaku2A As Decimal, ByVal Fhyo1_2Kingaku2AKbn As Boolean, ByVal Fhyo1_2Kingaku2B As Decimal, ByVal Fhyo1_2Kingaku2BKbn As Boolean, ByVal Fhyo1_2Kingaku2C As Decimal, ByVal Fhyo1_2Kingaku2CKbn As Boolean, ByVal Fhyo1_2Kingaku2X As Decimal, ByVal Fhyo1_2Kingaku3A As Decimal, ByVal Fhyo1_2Kingaku3AKbn As Boolean, ByVal Fhyo1_2Kingaku3B As Decimal, ByVal Fhyo1_2Kingaku3BKbn As Boolean, ByVal Fhyo1_2Kingaku3C As Decimal, ByVal Fhyo1_2Kingaku3CKbn As Boolean, ByVal Fhyo1_2Kingaku3X As Decimal, ByVal Fhyo1_2Kingaku4A As Decimal, ByVal Fhyo1_2Kingaku4AKbn As Boolean, ByVal Fhyo1_2Kingaku4B As Decimal, ByVal Fhyo1_2Kingaku4BKbn As Boolean, ByVal Fhyo1_2Kingaku4C As Decimal, ByVal Fhyo1_2Kingaku4CKbn As Boolean, ByVal Fhyo1_2Kingaku4X As Decimal, ByVal Fhyo1_2Kingaku5A As Decimal, ByVal Fhyo1_2Kingaku5AKbn As Boolean, ByVal Fhyo1_2Kingaku5B As Decimal, ByVal Fhyo1_2Kingaku5BKbn As Boolean, ByVal Fhyo1_2Kingaku5C As Decimal, ByVal Fhyo1_2Kingaku5CKbn As Boolean, ByVal Fhyo1_2Kingaku5X As Decimal, ByVal Fhyo1_2Kingaku5_1A As Decimal, ByVal Fhyo1_2Kingaku5_1B As Decimal, ByVal Fhyo1_2Kingaku5_1C As Decimal, ByVal Fhyo1_2Kingaku5_1X As Decimal, ByVal Fhyo1_2Kingaku5_2C As Decimal, ByVal Fhyo1_2Kingaku5_2X As Decimal, ByVal Fhyo1_2Kingaku6A As Decimal, ByVal Fhyo1_2Kingaku6B As Decimal, ByVal Fhyo1_2Kingaku6C As Decimal, ByVal Fhyo1_2Kingaku6X As Decimal, ByVal Fhyo1_2Kingaku7A As Decimal, ByVal Fhyo1_2Kingaku7B As Decimal, ByVal Fhyo1_2Kingaku7C As Decimal, ByVal Fhyo1_2Kingaku7X As Decimal, ByVal Fhyo1_2Kingaku8A As Decimal, ByVal Fhyo1_2Kingaku8B As Decimal, ByVal Fhyo1_2Kingaku8C As Decimal, ByVal Fhyo1_2Kingaku8X As Decimal, ByVal Fhyo1_2Kingaku9A As Decimal, ByVal Fhyo1_2Kingaku9B As Decimal, ByVal Fhyo1_2Kingaku9C As Decimal, ByVal Fhyo1_2Kingaku9X As Decimal, ByVal Fhyo1_2Kingaku11B As Decimal, ByVal Fhyo1_2Kingaku11BKbn As Boolean, ByVal Fhyo1_2Kingaku11C As Decimal, ByVal Fhyo1_2Kingaku11CKbn As Boolean, ByVal Fhyo1_2Kingaku11X As Decimal, ByVal Fhyo1_2Kingaku12B As Decimal, ByVal Fhyo1_2Kingaku12BKbn As Boolean, ByVal Fhyo1_2Kingaku12C As Decimal, ByVal Fhyo1_2Kingaku12CKbn As Boolean, ByVal Fhyo1_2Kingaku12X As Decimal, ByVal Fhyo1_2Kingaku13B As Decimal, ByVal Fhyo1_2Kingaku13C As Decimal, ByVal Fhyo1_2Kingaku13X As Decimal, ByVal Fhyo1_2Kingaku14B As Decimal, ByVal Fhyo1_2Kingaku14C As Decimal, ByVal Fhyo1_2Kingaku14X As Decimal, ByVal Fhyo1_2Kingaku15B As Decimal, ByVal Fhyo1_2Kingaku15C As Decimal, ByVal Fhyo1_2Kingaku15X As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As T_Shz10PerFhyo1_2IppanRow
            Dim rowT_Shz10PerFhyo1_2IppanRow As T_Shz10PerFhyo1_2IppanRow = CType(Me.NewRow,T_Shz10PerFhyo1_2IppanRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo1_2Kingaku1A, Fhyo1_2Kingaku1AKbn, Fhyo1_2Kingaku1B, Fhyo1_2Kingaku1BKbn, Fhyo1_2Kingaku1C, Fhyo1_2Kingaku1CKbn, Fhyo1_2Kingaku1X, Fhyo1_2Kingaku1_1A, Fhyo1_2Kingaku1_1AKbn, Fhyo1_2Kingaku1_1B, Fhyo1_2Kingaku1_1BKbn, Fhyo1_2Kingaku1_1C, Fhyo1_2Kingaku1_1CKbn, Fhyo1_2Kingaku1_1X, Fhyo1_2Kingaku1_2C, Fhyo1_2Kingaku1_2CKbn, Fhyo1_2Kingaku1_2X, Fhyo1_2Kingaku2A, Fhyo1_2Kingaku2AKbn, Fhyo1_2Kingaku2B, Fhyo1_2Kingaku2BKbn, Fhyo1_2Kingaku2C, Fhyo1_2Kingaku2CKbn, Fhyo1_2Kingaku2X, Fhyo1_2Kingaku3A, Fhyo1_2Kingaku3AKbn, Fhyo1_2Kingaku3B, Fhyo1_2Kingaku3BKbn, Fhyo1_2Kingaku3C, Fhyo1_2Kingaku3CKbn, Fhyo1_2Kingaku3X, Fhyo1_2Kingaku4A, Fhyo1_2Kingaku4AKbn, Fhyo1_2Kingaku4B, Fhyo1_2Kingaku4BKbn, Fhyo1_2Kingaku4C, Fhyo1_2Kingaku4CKbn, Fhyo1_2Kingaku4X, Fhyo1_2Kingaku5A, Fhyo1_2Kingaku5AKbn, Fhyo1_2Kingaku5B, Fhyo1_2Kingaku5BKbn, Fhyo1_2Kingaku5C, Fhyo1_2Kingaku5CKbn, Fhyo1_2Kingaku5X, Fhyo1_2Kingaku5_1A, Fhyo1_2Kingaku5_1B, Fhyo1_2Kingaku5_1C, Fhyo1_2Kingaku5_1X, Fhyo1_2Kingaku5_2C, Fhyo1_2Kingaku5_2X, Fhyo1_2Kingaku6A, Fhyo1_2Kingaku6B, Fhyo1_2Kingaku6C, Fhyo1_2Kingaku6X, Fhyo1_2Kingaku7A, Fhyo1_2Kingaku7B, Fhyo1_2Kingaku7C, Fhyo1_2Kingaku7X, Fhyo1_2Kingaku8A, Fhyo1_2Kingaku8B, Fhyo1_2Kingaku8C, Fhyo1_2Kingaku8X, Fhyo1_2Kingaku9A, Fhyo1_2Kingaku9B, Fhyo1_2Kingaku9C, Fhyo1_2Kingaku9X, Fhyo1_2Kingaku11B, Fhyo1_2Kingaku11BKbn, Fhyo1_2Kingaku11C, Fhyo1_2Kingaku11CKbn, Fhyo1_2Kingaku11X, Fhyo1_2Kingaku12B, Fhyo1_2Kingaku12BKbn, Fhyo1_2Kingaku12C, Fhyo1_2Kingaku12CKbn, Fhyo1_2Kingaku12X, Fhyo1_2Kingaku13B, Fhyo1_2Kingaku13C, Fhyo1_2Kingaku13X, Fhyo1_2Kingaku14B, Fhyo1_2Kingaku14C, Fhyo1_2Kingaku14X, Fhyo1_2Kingaku15B, Fhyo1_2Kingaku15C, Fhyo1_2Kingaku15X, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_Shz10PerFhyo1_2IppanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_Shz10PerFhyo1_2IppanRow)
            Return rowT_Shz10PerFhyo1_2IppanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_Shz10PerFhyo1_2IppanRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_Shz10PerFhyo1_2IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz10PerFhyo1_2IppanDataTable = CType(MyBase.Clone,T_Shz10PerFhyo1_2IppanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz10PerFhyo1_2IppanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo1_2Kingaku1A = MyBase.Columns("Fhyo1_2Kingaku1A")
            Me.columnFhyo1_2Kingaku1AKbn = MyBase.Columns("Fhyo1_2Kingaku1AKbn")
            Me.columnFhyo1_2Kingaku1B = MyBase.Columns("Fhyo1_2Kingaku1B")
            Me.columnFhyo1_2Kingaku1BKbn = MyBase.Columns("Fhyo1_2Kingaku1BKbn")
            Me.columnFhyo1_2Kingaku1C = MyBase.Columns("Fhyo1_2Kingaku1C")
            Me.columnFhyo1_2Kingaku1CKbn = MyBase.Columns("Fhyo1_2Kingaku1CKbn")
            Me.columnFhyo1_2Kingaku1X = MyBase.Columns("Fhyo1_2Kingaku1X")
            Me.columnFhyo1_2Kingaku1_1A = MyBase.Columns("Fhyo1_2Kingaku1_1A")
            Me.columnFhyo1_2Kingaku1_1AKbn = MyBase.Columns("Fhyo1_2Kingaku1_1AKbn")
            Me.columnFhyo1_2Kingaku1_1B = MyBase.Columns("Fhyo1_2Kingaku1_1B")
            Me.columnFhyo1_2Kingaku1_1BKbn = MyBase.Columns("Fhyo1_2Kingaku1_1BKbn")
            Me.columnFhyo1_2Kingaku1_1C = MyBase.Columns("Fhyo1_2Kingaku1_1C")
            Me.columnFhyo1_2Kingaku1_1CKbn = MyBase.Columns("Fhyo1_2Kingaku1_1CKbn")
            Me.columnFhyo1_2Kingaku1_1X = MyBase.Columns("Fhyo1_2Kingaku1_1X")
            Me.columnFhyo1_2Kingaku1_2C = MyBase.Columns("Fhyo1_2Kingaku1_2C")
            Me.columnFhyo1_2Kingaku1_2CKbn = MyBase.Columns("Fhyo1_2Kingaku1_2CKbn")
            Me.columnFhyo1_2Kingaku1_2X = MyBase.Columns("Fhyo1_2Kingaku1_2X")
            Me.columnFhyo1_2Kingaku2A = MyBase.Columns("Fhyo1_2Kingaku2A")
            Me.columnFhyo1_2Kingaku2AKbn = MyBase.Columns("Fhyo1_2Kingaku2AKbn")
            Me.columnFhyo1_2Kingaku2B = MyBase.Columns("Fhyo1_2Kingaku2B")
            Me.columnFhyo1_2Kingaku2BKbn = MyBase.Columns("Fhyo1_2Kingaku2BKbn")
            Me.columnFhyo1_2Kingaku2C = MyBase.Columns("Fhyo1_2Kingaku2C")
            Me.columnFhyo1_2Kingaku2CKbn = MyBase.Columns("Fhyo1_2Kingaku2CKbn")
            Me.columnFhyo1_2Kingaku2X = MyBase.Columns("Fhyo1_2Kingaku2X")
            Me.columnFhyo1_2Kingaku3A = MyBase.Columns("Fhyo1_2Kingaku3A")
            Me.columnFhyo1_2Kingaku3AKbn = MyBase.Columns("Fhyo1_2Kingaku3AKbn")
            Me.columnFhyo1_2Kingaku3B = MyBase.Columns("Fhyo1_2Kingaku3B")
            Me.columnFhyo1_2Kingaku3BKbn = MyBase.Columns("Fhyo1_2Kingaku3BKbn")
            Me.columnFhyo1_2Kingaku3C = MyBase.Columns("Fhyo1_2Kingaku3C")
            Me.columnFhyo1_2Kingaku3CKbn = MyBase.Columns("Fhyo1_2Kingaku3CKbn")
            Me.columnFhyo1_2Kingaku3X = MyBase.Columns("Fhyo1_2Kingaku3X")
            Me.columnFhyo1_2Kingaku4A = MyBase.Columns("Fhyo1_2Kingaku4A")
            Me.columnFhyo1_2Kingaku4AKbn = MyBase.Columns("Fhyo1_2Kingaku4AKbn")
            Me.columnFhyo1_2Kingaku4B = MyBase.Columns("Fhyo1_2Kingaku4B")
            Me.columnFhyo1_2Kingaku4BKbn = MyBase.Columns("Fhyo1_2Kingaku4BKbn")
            Me.columnFhyo1_2Kingaku4C = MyBase.Columns("Fhyo1_2Kingaku4C")
            Me.columnFhyo1_2Kingaku4CKbn = MyBase.Columns("Fhyo1_2Kingaku4CKbn")
            Me.columnFhyo1_2Kingaku4X = MyBase.Columns("Fhyo1_2Kingaku4X")
            Me.columnFhyo1_2Kingaku5A = MyBase.Columns("Fhyo1_2Kingaku5A")
            Me.columnFhyo1_2Kingaku5AKbn = MyBase.Columns("Fhyo1_2Kingaku5AKbn")
            Me.columnFhyo1_2Kingaku5B = MyBase.Columns("Fhyo1_2Kingaku5B")
            Me.columnFhyo1_2Kingaku5BKbn = MyBase.Columns("Fhyo1_2Kingaku5BKbn")
            Me.columnFhyo1_2Kingaku5C = MyBase.Columns("Fhyo1_2Kingaku5C")
            Me.columnFhyo1_2Kingaku5CKbn = MyBase.Columns("Fhyo1_2Kingaku5CKbn")
            Me.columnFhyo1_2Kingaku5X = MyBase.Columns("Fhyo1_2Kingaku5X")
            Me.columnFhyo1_2Kingaku5_1A = MyBase.Columns("Fhyo1_2Kingaku5_1A")
            Me.columnFhyo1_2Kingaku5_1B = MyBase.Columns("Fhyo1_2Kingaku5_1B")
            Me.columnFhyo1_2Kingaku5_1C = MyBase.Columns("Fhyo1_2Kingaku5_1C")
            Me.columnFhyo1_2Kingaku5_1X = MyBase.Columns("Fhyo1_2Kingaku5_1X")
            Me.columnFhyo1_2Kingaku5_2C = MyBase.Columns("Fhyo1_2Kingaku5_2C")
            Me.columnFhyo1_2Kingaku5_2X = MyBase.Columns("Fhyo1_2Kingaku5_2X")
            Me.columnFhyo1_2Kingaku6A = MyBase.Columns("Fhyo1_2Kingaku6A")
            Me.columnFhyo1_2Kingaku6B = MyBase.Columns("Fhyo1_2Kingaku6B")
            Me.columnFhyo1_2Kingaku6C = MyBase.Columns("Fhyo1_2Kingaku6C")
            Me.columnFhyo1_2Kingaku6X = MyBase.Columns("Fhyo1_2Kingaku6X")
            Me.columnFhyo1_2Kingaku7A = MyBase.Columns("Fhyo1_2Kingaku7A")
            Me.columnFhyo1_2Kingaku7B = MyBase.Columns("Fhyo1_2Kingaku7B")
            Me.columnFhyo1_2Kingaku7C = MyBase.Columns("Fhyo1_2Kingaku7C")
            Me.columnFhyo1_2Kingaku7X = MyBase.Columns("Fhyo1_2Kingaku7X")
            Me.columnFhyo1_2Kingaku8A = MyBase.Columns("Fhyo1_2Kingaku8A")
            Me.columnFhyo1_2Kingaku8B = MyBase.Columns("Fhyo1_2Kingaku8B")
            Me.columnFhyo1_2Kingaku8C = MyBase.Columns("Fhyo1_2Kingaku8C")
            Me.columnFhyo1_2Kingaku8X = MyBase.Columns("Fhyo1_2Kingaku8X")
            Me.columnFhyo1_2Kingaku9A = MyBase.Columns("Fhyo1_2Kingaku9A")
            Me.columnFhyo1_2Kingaku9B = MyBase.Columns("Fhyo1_2Kingaku9B")
            Me.columnFhyo1_2Kingaku9C = MyBase.Columns("Fhyo1_2Kingaku9C")
            Me.columnFhyo1_2Kingaku9X = MyBase.Columns("Fhyo1_2Kingaku9X")
            Me.columnFhyo1_2Kingaku11B = MyBase.Columns("Fhyo1_2Kingaku11B")
            Me.columnFhyo1_2Kingaku11BKbn = MyBase.Columns("Fhyo1_2Kingaku11BKbn")
            Me.columnFhyo1_2Kingaku11C = MyBase.Columns("Fhyo1_2Kingaku11C")
            Me.columnFhyo1_2Kingaku11CKbn = MyBase.Columns("Fhyo1_2Kingaku11CKbn")
            Me.columnFhyo1_2Kingaku11X = MyBase.Columns("Fhyo1_2Kingaku11X")
            Me.columnFhyo1_2Kingaku12B = MyBase.Columns("Fhyo1_2Kingaku12B")
            Me.columnFhyo1_2Kingaku12BKbn = MyBase.Columns("Fhyo1_2Kingaku12BKbn")
            Me.columnFhyo1_2Kingaku12C = MyBase.Columns("Fhyo1_2Kingaku12C")
            Me.columnFhyo1_2Kingaku12CKbn = MyBase.Columns("Fhyo1_2Kingaku12CKbn")
            Me.columnFhyo1_2Kingaku12X = MyBase.Columns("Fhyo1_2Kingaku12X")
            Me.columnFhyo1_2Kingaku13B = MyBase.Columns("Fhyo1_2Kingaku13B")
            Me.columnFhyo1_2Kingaku13C = MyBase.Columns("Fhyo1_2Kingaku13C")
            Me.columnFhyo1_2Kingaku13X = MyBase.Columns("Fhyo1_2Kingaku13X")
            Me.columnFhyo1_2Kingaku14B = MyBase.Columns("Fhyo1_2Kingaku14B")
            Me.columnFhyo1_2Kingaku14C = MyBase.Columns("Fhyo1_2Kingaku14C")
            Me.columnFhyo1_2Kingaku14X = MyBase.Columns("Fhyo1_2Kingaku14X")
            Me.columnFhyo1_2Kingaku15B = MyBase.Columns("Fhyo1_2Kingaku15B")
            Me.columnFhyo1_2Kingaku15C = MyBase.Columns("Fhyo1_2Kingaku15C")
            Me.columnFhyo1_2Kingaku15X = MyBase.Columns("Fhyo1_2Kingaku15X")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
