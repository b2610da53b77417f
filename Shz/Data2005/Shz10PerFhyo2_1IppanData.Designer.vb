Partial Public Class Shz10PerFhyo2_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo2_1IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerFhyo2_1IppanRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku1X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku1D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku1DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku1E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku1EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku1F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku2F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku3F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku4F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku5F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku6F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku7F As Global.System.Data.DataColumn
        
        Private columnKazeiUriageRate As Global.System.Data.DataColumn
        
        Private columnKazeiUriageRateKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku9X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku9D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku9DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku9E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku9EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku9F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku10X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku10D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku10DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku10E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku10EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku10F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku11X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku11E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku11F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku12X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku12E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku12EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku12F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku13X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku13D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku13E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku13F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku14X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku14D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku14E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku14F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku15X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku15D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku15E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku15F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku16X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku16D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku16E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku16F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku17X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku17D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku17E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku17F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku18X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku18D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku18E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku18F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku19X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku19D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku19E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku19F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku20X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku20D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku20E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku20F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku21X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku21D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku21E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku21F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku22X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku22D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku22E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku22F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku23X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku23D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku23DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku23E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku23EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku23F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku24X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku24D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku24DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku24E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku24EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku24F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku25X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku25D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku25E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku25F As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddT_Shz10PerFhyo2_1IppanRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal Fhyo2_1Kingaku1X As Decimal, ByVal Fhyo2_1Kingaku1D As Decimal, ByVal Fhyo2_1Kingaku1DKbn As Boolean, ByVal Fhyo2_1Kingaku1E As Decimal, ByVal Fhyo2_1Kingaku1EKbn As Boolean, ByVal Fhyo2_1Kingaku1F As Decimal, ByVal Fhyo2_1Kingaku2F As Decimal, ByVal Fhyo2_1Kingaku3F As Decimal, ByVal Fhyo2_1Kingaku4F As Decimal, ByVal Fhyo2_1Kingaku5F As Decimal, ByVal Fhyo2_1Kingaku6F As Decimal, ByVal Fhyo2_1Kingaku7F As Decimal, ByVal KazeiUriageRate As Decimal, ByVal KazeiUriageRateKbn As Boolean, ByVal Fhyo2_1Kingaku9X As Decimal, ByVal Fhyo2_1Kingaku9D As Decimal, ByVal Fhyo2_1Kingaku9DKbn As Boolean, ByVal Fhyo2_1Kingaku9E As Decimal, ByVal Fhyo2_1Kingaku9EKbn As Boolean, ByVal Fhyo2_1Kingaku9F As Decimal, ByVal Fhyo2_1Kingaku10X As Decimal, ByVal Fhyo2_1Kingaku10D As Decimal, ByVal Fhyo2_1Kingaku10DKbn As Boolean, ByVal Fhyo2_1Kingaku10E As Decimal, ByVal Fhyo2_1Kingaku10EKbn As Boolean, ByVal Fhyo2_1Kingaku10F As Decimal, ByVal Fhyo2_1Kingaku11X As Decimal, ByVal Fhyo2_1Kingaku11E As Decimal, ByVal Fhyo2_1Kingaku11F As Decimal, ByVal Fhyo2_1Kingaku12X As Decimal, ByVal Fhyo2_1Kingaku12E As Decimal, ByVal Fhyo2_1Kingaku12EKbn As Boolean, ByVal Fhyo2_1Kingaku12F As Decimal, ByVal Fhyo2_1Kingaku13X As Decimal, ByVal Fhyo2_1Kingaku13D As Decimal, ByVal Fhyo2_1Kingaku13E As Decimal, ByVal Fhyo2_1Kingaku13F As Decimal, ByVal Fhyo2_1Kingaku14X As Decimal, ByVal Fhyo2_1Kingaku14D As Decimal, ByVal Fhyo2_1Kingaku14E As Decimal, ByVal Fhyo2_1Kingaku14F As Decimal, ByVal Fhyo2_1Kingaku15X As Decimal, ByVal Fhyo2_1Kingaku15D As Decimal, ByVal Fhyo2_1Kingaku15E As Decimal, ByVal Fhyo2_1Kingaku15F As Decimal, ByVal Fhyo2_1Kingaku16X As Decimal, ByVal Fhyo2_1Kingaku16D As Decimal, ByVal Fhyo2_1Kingaku16E As Decimal, ByVal Fhyo2_1Kingaku16F As Decimal, ByVal Fhyo2_1Kingaku17X As Decimal, ByVal Fhyo2_1Kingaku17D As Decimal, ByVal Fhyo2_1Kingaku17E As Decimal, ByVal Fhyo2_1Kingaku17F As Decimal, ByVal Fhyo2_1Kingaku18X As Decimal, ByVal Fhyo2_1Kingaku18D As Decimal, ByVal Fhyo2_1Kingaku18E As Decimal, ByVal Fhyo2_1Kingaku18F As Decimal, ByVal Fhyo2_1Kingaku19X As Decimal, ByVal Fhyo2_1Kingaku19D As Decimal, ByVal Fhyo2_1Kingaku19E As Decimal, ByVal Fhyo2_1Kingaku19F As Decimal, ByVal Fhyo2_1Kingaku20X As Decimal, ByVal Fhyo2_1Kingaku20D As Decimal, ByVal Fhyo2_1Kingaku20E As Decimal, ByVal Fhyo2_1Kingaku20F As Decimal, ByVal Fhyo2_1Kingaku21X As Decimal, ByVal Fhyo2_1Kingaku21D As Decimal, ByVal Fhyo2_1Kingaku21E As Decimal, ByVal Fhyo2_1Kingaku21F As Decimal, ByVal Fhyo2_1Kingaku22X As Decimal, ByVal Fhyo2_1Kingaku22D As Decimal, ByVal Fhyo2_1Kingaku22E As Decimal, ByVal Fhyo2_1Kingaku22F As Decimal, ByVal Fhyo2_1Kingaku23X As Decimal, ByVal Fhyo2_1Kingaku23D As Decimal, ByVal Fhyo2_1Kingaku23DKbn As Boolean, ByVal Fhyo2_1Kingaku23E As Decimal, ByVal Fhyo2_1Kingaku23EKbn As Boolean, ByVal Fhyo2_1Kingaku23F As Decimal, ByVal Fhyo2_1Kingaku24X As Decimal, ByVal Fhyo2_1Kingaku24D As Decimal, ByVal Fhyo2_1Kingaku24DKbn As Boolean, ByVal Fhyo2_1Kingaku24E As Decimal, ByVal Fhyo2_1Kingaku24EKbn As Boolean, ByVal Fhyo2_1Kingaku24F As Decimal, ByVal Fhyo2_1Kingaku25X As Decimal, ByVal Fhyo2_1Kingaku25D As Decimal, ByVal Fhyo2_1Kingaku25E As Decimal, ByVal Fhyo2_1Kingaku25F As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As T_Shz10PerFhyo2_1IppanRow
            Dim rowT_Shz10PerFhyo2_1IppanRow As T_Shz10PerFhyo2_1IppanRow = CType(Me.NewRow,T_Shz10PerFhyo2_1IppanRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo2_1Kingaku1X, Fhyo2_1Kingaku1D, Fhyo2_1Kingaku1DKbn, Fhyo2_1Kingaku1E, Fhyo2_1Kingaku1EKbn, Fhyo2_1Kingaku1F, Fhyo2_1Kingaku2F, Fhyo2_1Kingaku3F, Fhyo2_1Kingaku4F, Fhyo2_1Kingaku5F, Fhyo2_1Kingaku6F, Fhyo2_1Kingaku7F, KazeiUriageRate, KazeiUriageRateKbn, Fhyo2_1Kingaku9X, Fhyo2_1Kingaku9D, Fhyo2_1Kingaku9DKbn, Fhyo2_1Kingaku9E, Fhyo2_1Kingaku9EKbn, Fhyo2_1Kingaku9F, Fhyo2_1Kingaku10X, Fhyo2_1Kingaku10D, Fhyo2_1Kingaku10DKbn, Fhyo2_1Kingaku10E, Fhyo2_1Kingaku10EKbn, Fhyo2_1Kingaku10F, Fhyo2_1Kingaku11X, Fhyo2_1Kingaku11E, Fhyo2_1Kingaku11F, Fhyo2_1Kingaku12X, Fhyo2_1Kingaku12E, Fhyo2_1Kingaku12EKbn, Fhyo2_1Kingaku12F, Fhyo2_1Kingaku13X, Fhyo2_1Kingaku13D, Fhyo2_1Kingaku13E, Fhyo2_1Kingaku13F, Fhyo2_1Kingaku14X, Fhyo2_1Kingaku14D, Fhyo2_1Kingaku14E, Fhyo2_1Kingaku14F, Fhyo2_1Kingaku15X, Fhyo2_1Kingaku15D, Fhyo2_1Kingaku15E, Fhyo2_1Kingaku15F, Fhyo2_1Kingaku16X, Fhyo2_1Kingaku16D, Fhyo2_1Kingaku16E, Fhyo2_1Kingaku16F, Fhyo2_1Kingaku17X, Fhyo2_1Kingaku17D, Fhyo2_1Kingaku17E, Fhyo2_1Kingaku17F, Fhyo2_1Kingaku18X, Fhyo2_1Kingaku18D, Fhyo2_1Kingaku18E, Fhyo2_1Kingaku18F, Fhyo2_1Kingaku19X, Fhyo2_1Kingaku19D, Fhyo2_1Kingaku19E, Fhyo2_1Kingaku19F, Fhyo2_1Kingaku20X, Fhyo2_1Kingaku20D, Fhyo2_1Kingaku20E, Fhyo2_1Kingaku20F, Fhyo2_1Kingaku21X, Fhyo2_1Kingaku21D, Fhyo2_1Kingaku21E, Fhyo2_1Kingaku21F, Fhyo2_1Kingaku22X, Fhyo2_1Kingaku22D, Fhyo2_1Kingaku22E, Fhyo2_1Kingaku22F, Fhyo2_1Kingaku23X, Fhyo2_1Kingaku23D, Fhyo2_1Kingaku23DKbn, Fhyo2_1Kingaku23E, Fhyo2_1Kingaku23EKbn, Fhyo2_1Kingaku23F, Fhyo2_1Kingaku24X, Fhyo2_1Kingaku24D, Fhyo2_1Kingaku24DKbn, Fhyo2_1Kingaku24E, Fhyo2_1Kingaku24EKbn, Fhyo2_1Kingaku24F, Fhyo2_1Kingaku25X, Fhyo2_1Kingaku25D, Fhyo2_1Kingaku25E, Fhyo2_1Kingaku25F, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_Shz10PerFhyo2_1IppanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_Shz10PerFhyo2_1IppanRow)
            Return rowT_Shz10PerFhyo2_1IppanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_Shz10PerFhyo2_1IppanRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_Shz10PerFhyo2_1IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz10PerFhyo2_1IppanDataTable = CType(MyBase.Clone,T_Shz10PerFhyo2_1IppanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz10PerFhyo2_1IppanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo2_1Kingaku1X = MyBase.Columns("Fhyo2_1Kingaku1X")
            Me.columnFhyo2_1Kingaku1D = MyBase.Columns("Fhyo2_1Kingaku1D")
            Me.columnFhyo2_1Kingaku1DKbn = MyBase.Columns("Fhyo2_1Kingaku1DKbn")
            Me.columnFhyo2_1Kingaku1E = MyBase.Columns("Fhyo2_1Kingaku1E")
            Me.columnFhyo2_1Kingaku1EKbn = MyBase.Columns("Fhyo2_1Kingaku1EKbn")
            Me.columnFhyo2_1Kingaku1F = MyBase.Columns("Fhyo2_1Kingaku1F")
            Me.columnFhyo2_1Kingaku2F = MyBase.Columns("Fhyo2_1Kingaku2F")
            Me.columnFhyo2_1Kingaku3F = MyBase.Columns("Fhyo2_1Kingaku3F")
            Me.columnFhyo2_1Kingaku4F = MyBase.Columns("Fhyo2_1Kingaku4F")
            Me.columnFhyo2_1Kingaku5F = MyBase.Columns("Fhyo2_1Kingaku5F")
            Me.columnFhyo2_1Kingaku6F = MyBase.Columns("Fhyo2_1Kingaku6F")
            Me.columnFhyo2_1Kingaku7F = MyBase.Columns("Fhyo2_1Kingaku7F")
            Me.columnKazeiUriageRate = MyBase.Columns("KazeiUriageRate")
            Me.columnKazeiUriageRateKbn = MyBase.Columns("KazeiUriageRateKbn")
            Me.columnFhyo2_1Kingaku9X = MyBase.Columns("Fhyo2_1Kingaku9X")
            Me.columnFhyo2_1Kingaku9D = MyBase.Columns("Fhyo2_1Kingaku9D")
            Me.columnFhyo2_1Kingaku9DKbn = MyBase.Columns("Fhyo2_1Kingaku9DKbn")
            Me.columnFhyo2_1Kingaku9E = MyBase.Columns("Fhyo2_1Kingaku9E")
            Me.columnFhyo2_1Kingaku9EKbn = MyBase.Columns("Fhyo2_1Kingaku9EKbn")
            Me.columnFhyo2_1Kingaku9F = MyBase.Columns("Fhyo2_1Kingaku9F")
            Me.columnFhyo2_1Kingaku10X = MyBase.Columns("Fhyo2_1Kingaku10X")
            Me.columnFhyo2_1Kingaku10D = MyBase.Columns("Fhyo2_1Kingaku10D")
            Me.columnFhyo2_1Kingaku10DKbn = MyBase.Columns("Fhyo2_1Kingaku10DKbn")
            Me.columnFhyo2_1Kingaku10E = MyBase.Columns("Fhyo2_1Kingaku10E")
            Me.columnFhyo2_1Kingaku10EKbn = MyBase.Columns("Fhyo2_1Kingaku10EKbn")
            Me.columnFhyo2_1Kingaku10F = MyBase.Columns("Fhyo2_1Kingaku10F")
            Me.columnFhyo2_1Kingaku11X = MyBase.Columns("Fhyo2_1Kingaku11X")
            Me.columnFhyo2_1Kingaku11E = MyBase.Columns("Fhyo2_1Kingaku11E")
            Me.columnFhyo2_1Kingaku11F = MyBase.Columns("Fhyo2_1Kingaku11F")
            Me.columnFhyo2_1Kingaku12X = MyBase.Columns("Fhyo2_1Kingaku12X")
            Me.columnFhyo2_1Kingaku12E = MyBase.Columns("Fhyo2_1Kingaku12E")
            Me.columnFhyo2_1Kingaku12EKbn = MyBase.Columns("Fhyo2_1Kingaku12EKbn")
            Me.columnFhyo2_1Kingaku12F = MyBase.Columns("Fhyo2_1Kingaku12F")
            Me.columnFhyo2_1Kingaku13X = MyBase.Columns("Fhyo2_1Kingaku13X")
            Me.columnFhyo2_1Kingaku13D = MyBase.Columns("Fhyo2_1Kingaku13D")
            Me.columnFhyo2_1Kingaku13E = MyBase.Columns("Fhyo2_1Kingaku13E")
            Me.columnFhyo2_1Kingaku13F = MyBase.Columns("Fhyo2_1Kingaku13F")
            Me.columnFhyo2_1Kingaku14X = MyBase.Columns("Fhyo2_1Kingaku14X")
            Me.columnFhyo2_1Kingaku14D = MyBase.Columns("Fhyo2_1Kingaku14D")
            Me.columnFhyo2_1Kingaku14E = MyBase.Columns("Fhyo2_1Kingaku14E")
            Me.columnFhyo2_1Kingaku14F = MyBase.Columns("Fhyo2_1Kingaku14F")
            Me.columnFhyo2_1Kingaku15X = MyBase.Columns("Fhyo2_1Kingaku15X")
            Me.columnFhyo2_1Kingaku15D = MyBase.Columns("Fhyo2_1Kingaku15D")
            Me.columnFhyo2_1Kingaku15E = MyBase.Columns("Fhyo2_1Kingaku15E")
            Me.columnFhyo2_1Kingaku15F = MyBase.Columns("Fhyo2_1Kingaku15F")
            Me.columnFhyo2_1Kingaku16X = MyBase.Columns("Fhyo2_1Kingaku16X")
            Me.columnFhyo2_1Kingaku16D = MyBase.Columns("Fhyo2_1Kingaku16D")
            Me.columnFhyo2_1Kingaku16E = MyBase.Columns("Fhyo2_1Kingaku16E")
            Me.columnFhyo2_1Kingaku16F = MyBase.Columns("Fhyo2_1Kingaku16F")
            Me.columnFhyo2_1Kingaku17X = MyBase.Columns("Fhyo2_1Kingaku17X")
            Me.columnFhyo2_1Kingaku17D = MyBase.Columns("Fhyo2_1Kingaku17D")
            Me.columnFhyo2_1Kingaku17E = MyBase.Columns("Fhyo2_1Kingaku17E")
            Me.columnFhyo2_1Kingaku17F = MyBase.Columns("Fhyo2_1Kingaku17F")
            Me.columnFhyo2_1Kingaku18X = MyBase.Columns("Fhyo2_1Kingaku18X")
            Me.columnFhyo2_1Kingaku18D = MyBase.Columns("Fhyo2_1Kingaku18D")
            Me.columnFhyo2_1Kingaku18E = MyBase.Columns("Fhyo2_1Kingaku18E")
            Me.columnFhyo2_1Kingaku18F = MyBase.Columns("Fhyo2_1Kingaku18F")
            Me.columnFhyo2_1Kingaku19X = MyBase.Columns("Fhyo2_1Kingaku19X")
            Me.columnFhyo2_1Kingaku19D = MyBase.Columns("Fhyo2_1Kingaku19D")
            Me.columnFhyo2_1Kingaku19E = MyBase.Columns("Fhyo2_1Kingaku19E")
            Me.columnFhyo2_1Kingaku19F = MyBase.Columns("Fhyo2_1Kingaku19F")
            Me.columnFhyo2_1Kingaku20X = MyBase.Columns("Fhyo2_1Kingaku20X")
            Me.columnFhyo2_1Kingaku20D = MyBase.Columns("Fhyo2_1Kingaku20D")
            Me.columnFhyo2_1Kingaku20E = MyBase.Columns("Fhyo2_1Kingaku20E")
            Me.columnFhyo2_1Kingaku20F = MyBase.Columns("Fhyo2_1Kingaku20F")
            Me.columnFhyo2_1Kingaku21X = MyBase.Columns("Fhyo2_1Kingaku21X")
            Me.columnFhyo2_1Kingaku21D = MyBase.Columns("Fhyo2_1Kingaku21D")
            Me.columnFhyo2_1Kingaku21E = MyBase.Columns("Fhyo2_1Kingaku21E")
            Me.columnFhyo2_1Kingaku21F = MyBase.Columns("Fhyo2_1Kingaku21F")
            Me.columnFhyo2_1Kingaku22X = MyBase.Columns("Fhyo2_1Kingaku22X")
            Me.columnFhyo2_1Kingaku22D = MyBase.Columns("Fhyo2_1Kingaku22D")
            Me.columnFhyo2_1Kingaku22E = MyBase.Columns("Fhyo2_1Kingaku22E")
            Me.columnFhyo2_1Kingaku22F = MyBase.Columns("Fhyo2_1Kingaku22F")
            Me.columnFhyo2_1Kingaku23X = MyBase.Columns("Fhyo2_1Kingaku23X")
            Me.columnFhyo2_1Kingaku23D = MyBase.Columns("Fhyo2_1Kingaku23D")
            Me.columnFhyo2_1Kingaku23DKbn = MyBase.Columns("Fhyo2_1Kingaku23DKbn")
            Me.columnFhyo2_1Kingaku23E = MyBase.Columns("Fhyo2_1Kingaku23E")
            Me.columnFhyo2_1Kingaku23EKbn = MyBase.Columns("Fhyo2_1Kingaku23EKbn")
            Me.columnFhyo2_1Kingaku23F = MyBase.Columns("Fhyo2_1Kingaku23F")
            Me.columnFhyo2_1Kingaku24X = MyBase.Columns("Fhyo2_1Kingaku24X")
            Me.columnFhyo2_1Kingaku24D = MyBase.Columns("Fhyo2_1Kingaku24D")
            Me.columnFhyo2_1Kingaku24DKbn = MyBase.Columns("Fhyo2_1Kingaku24DKbn")
            Me.columnFhyo2_1Kingaku24E = MyBase.Columns("Fhyo2_1Kingaku24E")
            Me.columnFhyo2_1Kingaku24EKbn = MyBase.Columns("Fhyo2_1Kingaku24EKbn")
            Me.columnFhyo2_1Kingaku24F = MyBase.Columns("Fhyo2_1Kingaku24F")
            Me.columnFhyo2_1Kingaku25X = MyBase.Columns("Fhyo2_1Kingaku25X")
            Me.columnFhyo2_1Kingaku25D = MyBase.Columns("Fhyo2_1Kingaku25D")
            Me.columnFhyo2_1Kingaku25E = MyBase.Columns("Fhyo2_1Kingaku25E")
            Me.columnFhyo2_1Kingaku25F = MyBase.Columns("Fhyo2_1Kingaku25F")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
