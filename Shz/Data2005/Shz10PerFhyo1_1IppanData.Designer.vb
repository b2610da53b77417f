Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo1_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo1_1IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerFhyo1_1IppanRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1D As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1_1X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1_1D As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1_1DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1_1E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1_1EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1_1F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1_2X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1_2E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1_2EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku1_2F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku2X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku2D As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku2DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku2E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku2EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku2F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku3X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku3D As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku3DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku3E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku3EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku3F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku4X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku4D As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku4DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku4E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku4EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku4F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku5X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku5D As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku5DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku5E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku5EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku5F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku5_1X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku5_1D As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku5_1E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku5_1F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku5_2X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku5_2E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku5_2F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku6X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku6D As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku6E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku6F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku7X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku7D As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku7E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku7F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku8X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku8D As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku8E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku8F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku9X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku9D As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku9E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku9F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku10F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku11X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku11E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku11EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku11F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku12X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku12E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku12EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku12F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku13X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku13E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku13F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku14X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku14E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku14F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku15X As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku15E As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku15F As Global.System.Data.DataColumn
        
        Private columnFhyo1_1Kingaku16F As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_Shz10PerFhyo1_1IppanRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal Fhyo1_1Kingaku1X As Decimal,  _
                    ByVal Fhyo1_1Kingaku1D As Decimal,  _
                    ByVal Fhyo1_1Kingaku1DKbn As Boolean,  _
                    ByVal Fhyo1_1Kingaku1E As Decimal,  _
                    ByVal Fhyo1_1Kingaku1EKbn As Boolean,  _
                    ByVal Fhyo1_1Kingaku1F As Decimal,  _
                    ByVal Fhyo1_1Kingaku1_1X As Decimal,  _
                    ByVal Fhyo1_1Kingaku1_1D As Decimal,  _
                    ByVal Fhyo1_1Kingaku1_1DKbn As Boolean,  _
                    ByVal Fhyo1_1Kingaku1_1E As Decimal,  _
                    ByVal Fhyo1_1Kingaku1_1EKbn As Boolean,  _
                    ByVal Fhyo1_1Kingaku1_1F As Decimal,  _
                    ByVal Fhyo1_1Kingaku1_2X As Decimal,  _
                    ByVal Fhyo1_1Kingaku1_2E As Decimal,  _
                    ByVal Fhyo1_1Kingaku1_2EKbn As Boolean,  _
                    ByVal Fhyo1_1Kingaku1_2F As Decimal,  _
                    ByVal Fhyo1_1Kingaku2X As Decimal,  _
                    ByVal Fhyo1_1Kingaku2D As Decimal,  _
                    ByVal Fhyo1_1Kingaku2DKbn As Boolean,  _
                    ByVal Fhyo1_1Kingaku2E As Decimal,  _
                    ByVal Fhyo1_1Kingaku2EKbn As Boolean,  _
                    ByVal Fhyo1_1Kingaku2F As Decimal,  _
                    ByVal Fhyo1_1Kingaku3X As Decimal,  _
                    ByVal Fhyo1_1Kingaku3D As Decimal,  _
                    ByVal Fhyo1_1Kingaku3DKbn As Boolean,  _
                    ByVal Fhyo1_1Kingaku3E As Decimal,  _
                    ByVal Fhyo1_1Kingaku3EKbn As Boolean,  _
                    ByVal Fhyo1_1Kingaku3F As Decimal,  _
                    ByVal Fhyo1_1Kingaku4X As Decimal,  _
                    ByVal Fhyo1_1Kingaku4D As Decimal,  _
                    ByVal Fhyo1_1Kingaku4DKbn As Boolean,  _
                    ByVal Fhyo1_1Kingaku4E As Decimal,  _
                    ByVal Fhyo1_1Kingaku4EKbn As Boolean,  _
                    ByVal Fhyo1_1Kingaku4F As Decimal,  _
                    ByVal Fhyo1_1Kingaku5X As Decimal,  _
                    ByVal Fhyo1_1Kingaku5D As Decimal,  _
                    ByVal Fhyo1_1Kingaku5DKbn As Boolean,  _
                    ByVal Fhyo1_1Kingaku5E As Decimal,  _
                    ByVal Fhyo1_1Kingaku5EKbn As Boolean,  _
                    ByVal Fhyo1_1Kingaku5F As Decimal,  _
                    ByVal Fhyo1_1Kingaku5_1X As Decimal,  _
                    ByVal Fhyo1_1Kingaku5_1D As Decimal,  _
                    ByVal Fhyo1_1Kingaku5_1E As Decimal,  _
                    ByVal Fhyo1_1Kingaku5_1F As Decimal,  _
                    ByVal Fhyo1_1Kingaku5_2X As Decimal,  _
                    ByVal Fhyo1_1Kingaku5_2E As Decimal,  _
                    ByVal Fhyo1_1Kingaku5_2F As Decimal,  _
                    ByVal Fhyo1_1Kingaku6X As Decimal,  _
                    ByVal Fhyo1_1Kingaku6D As Decimal,  _
                    ByVal Fhyo1_1Kingaku6E As Decimal,  _
                    ByVal Fhyo1_1Kingaku6F As Decimal,  _
                    ByVal Fhyo1_1Kingaku7X As Decimal,  _
                    ByVal Fhyo1_1Kingaku7D As Decimal,  _
                    ByVal Fhyo1_1Kingaku7E As Decimal,  _
                    ByVal Fhyo1_1Kingaku7F As Decimal,  _
                    ByVal Fhyo1_1Kingaku8X As Decimal,  _
                    ByVal Fhyo1_1Kingaku8D As Decimal,  _
                    ByVal Fhyo1_1Kingaku8E As Decimal,  _
                    ByVal Fhyo1_1Kingaku8F As Decimal,  _
                    ByVal Fhyo1_1Kingaku9X As Decimal,  _
                    ByVal Fhyo1_1Kingaku9D As Decimal,  _
                    ByVal Fhyo1_1Kingaku9E As Decimal,  _
                    ByVal Fhyo1_1Kingaku9F As Decimal,  _
                    ByVal Fhyo1_1Kingaku10F As Decimal,  _
                    ByVal Fhyo1_1Kingaku11X As Decimal,  _
                    ByVal Fhyo1_1Kingaku11E As Decimal,  _
                    ByVal Fhyo1_1Kingaku11EKbn As Boolean,  _
                    ByVal Fhyo1_1Kingaku11F As Decimal,  _
                    ByVal Fhyo1_1Kingaku12X As Decimal,  _
                    ByVal Fhyo1_1Kingaku12E As Decimal,  _
                    ByVal Fhyo1_1Kingaku12EKbn As Boolean,  _
                    ByVal Fhyo1_1Kingaku12F As Decimal,  _
                    ByVal Fhyo1_1Kingaku13X As Decimal,  _
                    ByVal Fhyo1_1Kingaku13E As Decimal,  _
                    ByVal Fhyo1_1Kingaku13F As Decimal,  _
                    ByVal Fhyo1_1Kingaku14X As Decimal,  _
                    ByVal Fhyo1_1Kingaku14E As Decimal,  _
                    ByVal Fhyo1_1Kingaku14F As Decimal,  _
                    ByVal Fhyo1_1Kingaku15X As Decimal,  _
                    ByVal Fhyo1_1Kingaku15E As Decimal,  _
                    ByVal Fhyo1_1Kingaku15F As Decimal,  _
                    ByVal Fhyo1_1Kingaku16F As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_Shz10PerFhyo1_1IppanRow
            Dim rowT_Shz10PerFhyo1_1IppanRow As T_Shz10PerFhyo1_1IppanRow = CType(Me.NewRow,T_Shz10PerFhyo1_1IppanRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo1_1Kingaku1X, Fhyo1_1Kingaku1D, Fhyo1_1Kingaku1DKbn, Fhyo1_1Kingaku1E, Fhyo1_1Kingaku1EKbn, Fhyo1_1Kingaku1F, Fhyo1_1Kingaku1_1X, Fhyo1_1Kingaku1_1D, Fhyo1_1Kingaku1_1DKbn, Fhyo1_1Kingaku1_1E, Fhyo1_1Kingaku1_1EKbn, Fhyo1_1Kingaku1_1F, Fhyo1_1Kingaku1_2X, Fhyo1_1Kingaku1_2E, Fhyo1_1Kingaku1_2EKbn, Fhyo1_1Kingaku1_2F, Fhyo1_1Kingaku2X, Fhyo1_1Kingaku2D, Fhyo1_1Kingaku2DKbn, Fhyo1_1Kingaku2E, Fhyo1_1Kingaku2EKbn, Fhyo1_1Kingaku2F, Fhyo1_1Kingaku3X, Fhyo1_1Kingaku3D, Fhyo1_1Kingaku3DKbn, Fhyo1_1Kingaku3E, Fhyo1_1Kingaku3EKbn, Fhyo1_1Kingaku3F, Fhyo1_1Kingaku4X, Fhyo1_1Kingaku4D, Fhyo1_1Kingaku4DKbn, Fhyo1_1Kingaku4E, Fhyo1_1Kingaku4EKbn, Fhyo1_1Kingaku4F, Fhyo1_1Kingaku5X, Fhyo1_1Kingaku5D, Fhyo1_1Kingaku5DKbn, Fhyo1_1Kingaku5E, Fhyo1_1Kingaku5EKbn, Fhyo1_1Kingaku5F, Fhyo1_1Kingaku5_1X, Fhyo1_1Kingaku5_1D, Fhyo1_1Kingaku5_1E, Fhyo1_1Kingaku5_1F, Fhyo1_1Kingaku5_2X, Fhyo1_1Kingaku5_2E, Fhyo1_1Kingaku5_2F, Fhyo1_1Kingaku6X, Fhyo1_1Kingaku6D, Fhyo1_1Kingaku6E, Fhyo1_1Kingaku6F, Fhyo1_1Kingaku7X, Fhyo1_1Kingaku7D, Fhyo1_1Kingaku7E, Fhyo1_1Kingaku7F, Fhyo1_1Kingaku8X, Fhyo1_1Kingaku8D, Fhyo1_1Kingaku8E, Fhyo1_1Kingaku8F, Fhyo1_1Kingaku9X, Fhyo1_1Kingaku9D, Fhyo1_1Kingaku9E, Fhyo1_1Kingaku9F, Fhyo1_1Kingaku10F, Fhyo1_1Kingaku11X, Fhyo1_1Kingaku11E, Fhyo1_1Kingaku11EKbn, Fhyo1_1Kingaku11F, Fhyo1_1Kingaku12X, Fhyo1_1Kingaku12E, Fhyo1_1Kingaku12EKbn, Fhyo1_1Kingaku12F, Fhyo1_1Kingaku13X, Fhyo1_1Kingaku13E, Fhyo1_1Kingaku13F, Fhyo1_1Kingaku14X, Fhyo1_1Kingaku14E, Fhyo1_1Kingaku14F, Fhyo1_1Kingaku15X, Fhyo1_1Kingaku15E, Fhyo1_1Kingaku15F, Fhyo1_1Kingaku16F, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_Shz10PerFhyo1_1IppanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_Shz10PerFhyo1_1IppanRow)
            Return rowT_Shz10PerFhyo1_1IppanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_Shz10PerFhyo1_1IppanRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_Shz10PerFhyo1_1IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz10PerFhyo1_1IppanDataTable = CType(MyBase.Clone,T_Shz10PerFhyo1_1IppanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz10PerFhyo1_1IppanDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo1_1Kingaku1X = MyBase.Columns("Fhyo1_1Kingaku1X")
            Me.columnFhyo1_1Kingaku1D = MyBase.Columns("Fhyo1_1Kingaku1D")
            Me.columnFhyo1_1Kingaku1DKbn = MyBase.Columns("Fhyo1_1Kingaku1DKbn")
            Me.columnFhyo1_1Kingaku1E = MyBase.Columns("Fhyo1_1Kingaku1E")
            Me.columnFhyo1_1Kingaku1EKbn = MyBase.Columns("Fhyo1_1Kingaku1EKbn")
            Me.columnFhyo1_1Kingaku1F = MyBase.Columns("Fhyo1_1Kingaku1F")
            Me.columnFhyo1_1Kingaku1_1X = MyBase.Columns("Fhyo1_1Kingaku1_1X")
            Me.columnFhyo1_1Kingaku1_1D = MyBase.Columns("Fhyo1_1Kingaku1_1D")
            Me.columnFhyo1_1Kingaku1_1DKbn = MyBase.Columns("Fhyo1_1Kingaku1_1DKbn")
            Me.columnFhyo1_1Kingaku1_1E = MyBase.Columns("Fhyo1_1Kingaku1_1E")
            Me.columnFhyo1_1Kingaku1_1EKbn = MyBase.Columns("Fhyo1_1Kingaku1_1EKbn")
            Me.columnFhyo1_1Kingaku1_1F = MyBase.Columns("Fhyo1_1Kingaku1_1F")
            Me.columnFhyo1_1Kingaku1_2X = MyBase.Columns("Fhyo1_1Kingaku1_2X")
            Me.columnFhyo1_1Kingaku1_2E = MyBase.Columns("Fhyo1_1Kingaku1_2E")
            Me.columnFhyo1_1Kingaku1_2EKbn = MyBase.Columns("Fhyo1_1Kingaku1_2EKbn")
            Me.columnFhyo1_1Kingaku1_2F = MyBase.Columns("Fhyo1_1Kingaku1_2F")
            Me.columnFhyo1_1Kingaku2X = MyBase.Columns("Fhyo1_1Kingaku2X")
            Me.columnFhyo1_1Kingaku2D = MyBase.Columns("Fhyo1_1Kingaku2D")
            Me.columnFhyo1_1Kingaku2DKbn = MyBase.Columns("Fhyo1_1Kingaku2DKbn")
            Me.columnFhyo1_1Kingaku2E = MyBase.Columns("Fhyo1_1Kingaku2E")
            Me.columnFhyo1_1Kingaku2EKbn = MyBase.Columns("Fhyo1_1Kingaku2EKbn")
            Me.columnFhyo1_1Kingaku2F = MyBase.Columns("Fhyo1_1Kingaku2F")
            Me.columnFhyo1_1Kingaku3X = MyBase.Columns("Fhyo1_1Kingaku3X")
            Me.columnFhyo1_1Kingaku3D = MyBase.Columns("Fhyo1_1Kingaku3D")
            Me.columnFhyo1_1Kingaku3DKbn = MyBase.Columns("Fhyo1_1Kingaku3DKbn")
            Me.columnFhyo1_1Kingaku3E = MyBase.Columns("Fhyo1_1Kingaku3E")
            Me.columnFhyo1_1Kingaku3EKbn = MyBase.Columns("Fhyo1_1Kingaku3EKbn")
            Me.columnFhyo1_1Kingaku3F = MyBase.Columns("Fhyo1_1Kingaku3F")
            Me.columnFhyo1_1Kingaku4X = MyBase.Columns("Fhyo1_1Kingaku4X")
            Me.columnFhyo1_1Kingaku4D = MyBase.Columns("Fhyo1_1Kingaku4D")
            Me.columnFhyo1_1Kingaku4DKbn = MyBase.Columns("Fhyo1_1Kingaku4DKbn")
            Me.columnFhyo1_1Kingaku4E = MyBase.Columns("Fhyo1_1Kingaku4E")
            Me.columnFhyo1_1Kingaku4EKbn = MyBase.Columns("Fhyo1_1Kingaku4EKbn")
            Me.columnFhyo1_1Kingaku4F = MyBase.Columns("Fhyo1_1Kingaku4F")
            Me.columnFhyo1_1Kingaku5X = MyBase.Columns("Fhyo1_1Kingaku5X")
            Me.columnFhyo1_1Kingaku5D = MyBase.Columns("Fhyo1_1Kingaku5D")
            Me.columnFhyo1_1Kingaku5DKbn = MyBase.Columns("Fhyo1_1Kingaku5DKbn")
            Me.columnFhyo1_1Kingaku5E = MyBase.Columns("Fhyo1_1Kingaku5E")
            Me.columnFhyo1_1Kingaku5EKbn = MyBase.Columns("Fhyo1_1Kingaku5EKbn")
            Me.columnFhyo1_1Kingaku5F = MyBase.Columns("Fhyo1_1Kingaku5F")
            Me.columnFhyo1_1Kingaku5_1X = MyBase.Columns("Fhyo1_1Kingaku5_1X")
            Me.columnFhyo1_1Kingaku5_1D = MyBase.Columns("Fhyo1_1Kingaku5_1D")
            Me.columnFhyo1_1Kingaku5_1E = MyBase.Columns("Fhyo1_1Kingaku5_1E")
            Me.columnFhyo1_1Kingaku5_1F = MyBase.Columns("Fhyo1_1Kingaku5_1F")
            Me.columnFhyo1_1Kingaku5_2X = MyBase.Columns("Fhyo1_1Kingaku5_2X")
            Me.columnFhyo1_1Kingaku5_2E = MyBase.Columns("Fhyo1_1Kingaku5_2E")
            Me.columnFhyo1_1Kingaku5_2F = MyBase.Columns("Fhyo1_1Kingaku5_2F")
            Me.columnFhyo1_1Kingaku6X = MyBase.Columns("Fhyo1_1Kingaku6X")
            Me.columnFhyo1_1Kingaku6D = MyBase.Columns("Fhyo1_1Kingaku6D")
            Me.columnFhyo1_1Kingaku6E = MyBase.Columns("Fhyo1_1Kingaku6E")
            Me.columnFhyo1_1Kingaku6F = MyBase.Columns("Fhyo1_1Kingaku6F")
            Me.columnFhyo1_1Kingaku7X = MyBase.Columns("Fhyo1_1Kingaku7X")
            Me.columnFhyo1_1Kingaku7D = MyBase.Columns("Fhyo1_1Kingaku7D")
            Me.columnFhyo1_1Kingaku7E = MyBase.Columns("Fhyo1_1Kingaku7E")
            Me.columnFhyo1_1Kingaku7F = MyBase.Columns("Fhyo1_1Kingaku7F")
            Me.columnFhyo1_1Kingaku8X = MyBase.Columns("Fhyo1_1Kingaku8X")
            Me.columnFhyo1_1Kingaku8D = MyBase.Columns("Fhyo1_1Kingaku8D")
            Me.columnFhyo1_1Kingaku8E = MyBase.Columns("Fhyo1_1Kingaku8E")
            Me.columnFhyo1_1Kingaku8F = MyBase.Columns("Fhyo1_1Kingaku8F")
            Me.columnFhyo1_1Kingaku9X = MyBase.Columns("Fhyo1_1Kingaku9X")
            Me.columnFhyo1_1Kingaku9D = MyBase.Columns("Fhyo1_1Kingaku9D")
            Me.columnFhyo1_1Kingaku9E = MyBase.Columns("Fhyo1_1Kingaku9E")
            Me.columnFhyo1_1Kingaku9F = MyBase.Columns("Fhyo1_1Kingaku9F")
            Me.columnFhyo1_1Kingaku10F = MyBase.Columns("Fhyo1_1Kingaku10F")
            Me.columnFhyo1_1Kingaku11X = MyBase.Columns("Fhyo1_1Kingaku11X")
            Me.columnFhyo1_1Kingaku11E = MyBase.Columns("Fhyo1_1Kingaku11E")
            Me.columnFhyo1_1Kingaku11EKbn = MyBase.Columns("Fhyo1_1Kingaku11EKbn")
            Me.columnFhyo1_1Kingaku11F = MyBase.Columns("Fhyo1_1Kingaku11F")
            Me.columnFhyo1_1Kingaku12X = MyBase.Columns("Fhyo1_1Kingaku12X")
            Me.columnFhyo1_1Kingaku12E = MyBase.Columns("Fhyo1_1Kingaku12E")
            Me.columnFhyo1_1Kingaku12EKbn = MyBase.Columns("Fhyo1_1Kingaku12EKbn")
            Me.columnFhyo1_1Kingaku12F = MyBase.Columns("Fhyo1_1Kingaku12F")
            Me.columnFhyo1_1Kingaku13X = MyBase.Columns("Fhyo1_1Kingaku13X")
            Me.columnFhyo1_1Kingaku13E = MyBase.Columns("Fhyo1_1Kingaku13E")
            Me.columnFhyo1_1Kingaku13F = MyBase.Columns("Fhyo1_1Kingaku13F")
            Me.columnFhyo1_1Kingaku14X = MyBase.Columns("Fhyo1_1Kingaku14X")
            Me.columnFhyo1_1Kingaku14E = MyBase.Columns("Fhyo1_1Kingaku14E")
            Me.columnFhyo1_1Kingaku14F = MyBase.Columns("Fhyo1_1Kingaku14F")
            Me.columnFhyo1_1Kingaku15X = MyBase.Columns("Fhyo1_1Kingaku15X")
            Me.columnFhyo1_1Kingaku15E = MyBase.Columns("Fhyo1_1Kingaku15E")
            Me.columnFhyo1_1Kingaku15F = MyBase.Columns("Fhyo1_1Kingaku15F")
            Me.columnFhyo1_1Kingaku16F = MyBase.Columns("Fhyo1_1Kingaku16F")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
