Partial Public Class ShzVR051Fhyo2_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051Fhyo2_1IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR051Fhyo2_1IppanRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR051Fhyo2_1IppanRowChanging As T_ShzVR051Fhyo2_1IppanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR051Fhyo2_1IppanRowChanged As T_ShzVR051Fhyo2_1IppanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR051Fhyo2_1IppanRowDeleting As T_ShzVR051Fhyo2_1IppanRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ShzVR051Fhyo2_1IppanRowDeleted As T_ShzVR051Fhyo2_1IppanRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_ShzVR051Fhyo2_1IppanRow(ByVal row As T_ShzVR051Fhyo2_1IppanRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ShzVR051Fhyo2_1IppanRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal Fhyo2_1Kingaku1X As Decimal,  _
                    ByVal Fhyo2_1Kingaku1D As Decimal,  _
                    ByVal Fhyo2_1Kingaku1DKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku1E As Decimal,  _
                    ByVal Fhyo2_1Kingaku1EKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku1F As Decimal,  _
                    ByVal Fhyo2_1Kingaku2F As Decimal,  _
                    ByVal Fhyo2_1Kingaku3F As Decimal,  _
                    ByVal Fhyo2_1Kingaku4F As Decimal,  _
                    ByVal Fhyo2_1Kingaku5F As Decimal,  _
                    ByVal Fhyo2_1Kingaku6F As Decimal,  _
                    ByVal Fhyo2_1Kingaku7F As Decimal,  _
                    ByVal KazeiUriageRate As Decimal,  _
                    ByVal KazeiUriageRateKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku9X As Decimal,  _
                    ByVal Fhyo2_1Kingaku9D As Decimal,  _
                    ByVal Fhyo2_1Kingaku9DKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku9E As Decimal,  _
                    ByVal Fhyo2_1Kingaku9EKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku9F As Decimal,  _
                    ByVal Fhyo2_1Kingaku10X As Decimal,  _
                    ByVal Fhyo2_1Kingaku10D As Decimal,  _
                    ByVal Fhyo2_1Kingaku10DKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku10E As Decimal,  _
                    ByVal Fhyo2_1Kingaku10EKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku10F As Decimal,  _
                    ByVal Fhyo2_1Kingaku11X As Decimal,  _
                    ByVal Fhyo2_1Kingaku11D As Decimal,  _
                    ByVal Fhyo2_1Kingaku11DKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku11E As Decimal,  _
                    ByVal Fhyo2_1Kingaku11EKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku11F As Decimal,  _
                    ByVal Fhyo2_1Kingaku12X As Decimal,  _
                    ByVal Fhyo2_1Kingaku12D As Decimal,  _
                    ByVal Fhyo2_1Kingaku12DKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku12E As Decimal,  _
                    ByVal Fhyo2_1Kingaku12EKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku12F As Decimal,  _
                    ByVal Fhyo2_1Kingaku13X As Decimal,  _
                    ByVal Fhyo2_1Kingaku13E As Decimal,  _
                    ByVal Fhyo2_1Kingaku13F As Decimal,  _
                    ByVal Fhyo2_1Kingaku14X As Decimal,  _
                    ByVal Fhyo2_1Kingaku14E As Decimal,  _
                    ByVal Fhyo2_1Kingaku14EKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku14F As Decimal,  _
                    ByVal Fhyo2_1Kingaku15X As Decimal,  _
                    ByVal Fhyo2_1Kingaku15D As Decimal,  _
                    ByVal Fhyo2_1Kingaku15E As Decimal,  _
                    ByVal Fhyo2_1Kingaku15F As Decimal,  _
                    ByVal Fhyo2_1Kingaku16X As Decimal,  _
                    ByVal Fhyo2_1Kingaku16D As Decimal,  _
                    ByVal Fhyo2_1Kingaku16E As Decimal,  _
                    ByVal Fhyo2_1Kingaku16F As Decimal,  _
                    ByVal Fhyo2_1Kingaku17X As Decimal,  _
                    ByVal Fhyo2_1Kingaku17D As Decimal,  _
                    ByVal Fhyo2_1Kingaku17E As Decimal,  _
                    ByVal Fhyo2_1Kingaku17F As Decimal,  _
                    ByVal Fhyo2_1Kingaku18X As Decimal,  _
                    ByVal Fhyo2_1Kingaku18D As Decimal,  _
                    ByVal Fhyo2_1Kingaku18E As Decimal,  _
                    ByVal Fhyo2_1Kingaku18F As Decimal,  _
                    ByVal Fhyo2_1Kingaku19X As Decimal,  _
                    ByVal Fhyo2_1Kingaku19D As Decimal,  _
                    ByVal Fhyo2_1Kingaku19E As Decimal,  _
                    ByVal Fhyo2_1Kingaku19F As Decimal,  _
                    ByVal Fhyo2_1Kingaku20X As Decimal,  _
                    ByVal Fhyo2_1Kingaku20D As Decimal,  _
                    ByVal Fhyo2_1Kingaku20E As Decimal,  _
                    ByVal Fhyo2_1Kingaku20F As Decimal,  _
                    ByVal Fhyo2_1Kingaku21X As Decimal,  _
                    ByVal Fhyo2_1Kingaku21D As Decimal,  _
                    ByVal Fhyo2_1Kingaku21E As Decimal,  _
                    ByVal Fhyo2_1Kingaku21F As Decimal,  _
                    ByVal Fhyo2_1Kingaku22X As Decimal,  _
                    ByVal Fhyo2_1Kingaku22D As Decimal,  _
                    ByVal Fhyo2_1Kingaku22E As Decimal,  _
                    ByVal Fhyo2_1Kingaku22F As Decimal,  _
                    ByVal Fhyo2_1Kingaku23X As Decimal,  _
                    ByVal Fhyo2_1Kingaku23D As Decimal,  _
                    ByVal Fhyo2_1Kingaku23E As Decimal,  _
                    ByVal Fhyo2_1Kingaku23F As Decimal,  _
                    ByVal Fhyo2_1Kingaku24X As Decimal,  _
                    ByVal Fhyo2_1Kingaku24D As Decimal,  _
                    ByVal Fhyo2_1Kingaku24E As Decimal,  _
                    ByVal Fhyo2_1Kingaku24F As Decimal,  _
                    ByVal Fhyo2_1Kingaku25X As Decimal,  _
                    ByVal Fhyo2_1Kingaku25D As Decimal,  _
                    ByVal Fhyo2_1Kingaku25E As Decimal,  _
                    ByVal Fhyo2_1Kingaku25F As Decimal,  _
                    ByVal Fhyo2_1Kingaku26X As Decimal,  _
                    ByVal Fhyo2_1Kingaku26D As Decimal,  _
                    ByVal Fhyo2_1Kingaku26DKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku26E As Decimal,  _
                    ByVal Fhyo2_1Kingaku26EKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku26F As Decimal,  _
                    ByVal Fhyo2_1Kingaku27X As Decimal,  _
                    ByVal Fhyo2_1Kingaku27D As Decimal,  _
                    ByVal Fhyo2_1Kingaku27DKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku27E As Decimal,  _
                    ByVal Fhyo2_1Kingaku27EKbn As Boolean,  _
                    ByVal Fhyo2_1Kingaku27F As Decimal,  _
                    ByVal Fhyo2_1Kingaku28X As Decimal,  _
                    ByVal Fhyo2_1Kingaku28D As Decimal,  _
                    ByVal Fhyo2_1Kingaku28E As Decimal,  _
                    ByVal Fhyo2_1Kingaku28F As Decimal,  _
                    ByVal Fhyo2_1MenzeiUriage As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzVR051Fhyo2_1IppanRow
            Dim rowT_ShzVR051Fhyo2_1IppanRow As T_ShzVR051Fhyo2_1IppanRow = CType(Me.NewRow,T_ShzVR051Fhyo2_1IppanRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo2_1Kingaku1X, Fhyo2_1Kingaku1D, Fhyo2_1Kingaku1DKbn, Fhyo2_1Kingaku1E, Fhyo2_1Kingaku1EKbn, Fhyo2_1Kingaku1F, Fhyo2_1Kingaku2F, Fhyo2_1Kingaku3F, Fhyo2_1Kingaku4F, Fhyo2_1Kingaku5F, Fhyo2_1Kingaku6F, Fhyo2_1Kingaku7F, KazeiUriageRate, KazeiUriageRateKbn, Fhyo2_1Kingaku9X, Fhyo2_1Kingaku9D, Fhyo2_1Kingaku9DKbn, Fhyo2_1Kingaku9E, Fhyo2_1Kingaku9EKbn, Fhyo2_1Kingaku9F, Fhyo2_1Kingaku10X, Fhyo2_1Kingaku10D, Fhyo2_1Kingaku10DKbn, Fhyo2_1Kingaku10E, Fhyo2_1Kingaku10EKbn, Fhyo2_1Kingaku10F, Fhyo2_1Kingaku11X, Fhyo2_1Kingaku11D, Fhyo2_1Kingaku11DKbn, Fhyo2_1Kingaku11E, Fhyo2_1Kingaku11EKbn, Fhyo2_1Kingaku11F, Fhyo2_1Kingaku12X, Fhyo2_1Kingaku12D, Fhyo2_1Kingaku12DKbn, Fhyo2_1Kingaku12E, Fhyo2_1Kingaku12EKbn, Fhyo2_1Kingaku12F, Fhyo2_1Kingaku13X, Fhyo2_1Kingaku13E, Fhyo2_1Kingaku13F, Fhyo2_1Kingaku14X, Fhyo2_1Kingaku14E, Fhyo2_1Kingaku14EKbn, Fhyo2_1Kingaku14F, Fhyo2_1Kingaku15X, Fhyo2_1Kingaku15D, Fhyo2_1Kingaku15E, Fhyo2_1Kingaku15F, Fhyo2_1Kingaku16X, Fhyo2_1Kingaku16D, Fhyo2_1Kingaku16E, Fhyo2_1Kingaku16F, Fhyo2_1Kingaku17X, Fhyo2_1Kingaku17D, Fhyo2_1Kingaku17E, Fhyo2_1Kingaku17F, Fhyo2_1Kingaku18X, Fhyo2_1Kingaku18D, Fhyo2_1Kingaku18E, Fhyo2_1Kingaku18F, Fhyo2_1Kingaku19X, Fhyo2_1Kingaku19D, Fhyo2_1Kingaku19E, Fhyo2_1Kingaku19F, Fhyo2_1Kingaku20X, Fhyo2_1Kingaku20D, Fhyo2_1Kingaku20E, Fhyo2_1Kingaku20F, Fhyo2_1Kingaku21X, Fhyo2_1Kingaku21D, Fhyo2_1Kingaku21E, Fhyo2_1Kingaku21F, Fhyo2_1Kingaku22X, Fhyo2_1Kingaku22D, Fhyo2_1Kingaku22E, Fhyo2_1Kingaku22F, Fhyo2_1Kingaku23X, Fhyo2_1Kingaku23D, Fhyo2_1Kingaku23E, Fhyo2_1Kingaku23F, Fhyo2_1Kingaku24X, Fhyo2_1Kingaku24D, Fhyo2_1Kingaku24E, Fhyo2_1Kingaku24F, Fhyo2_1Kingaku25X, Fhyo2_1Kingaku25D, Fhyo2_1Kingaku25E, Fhyo2_1Kingaku25F, Fhyo2_1Kingaku26X, Fhyo2_1Kingaku26D, Fhyo2_1Kingaku26DKbn, Fhyo2_1Kingaku26E, Fhyo2_1Kingaku26EKbn, Fhyo2_1Kingaku26F, Fhyo2_1Kingaku27X, Fhyo2_1Kingaku27D, Fhyo2_1Kingaku27DKbn, 
                    Fhyo2_1Kingaku27E, Fhyo2_1Kingaku27EKbn, Fhyo2_1Kingaku27F, Fhyo2_1Kingaku28X, Fhyo2_1Kingaku28D, Fhyo2_1Kingaku28E, Fhyo2_1Kingaku28F, Fhyo2_1MenzeiUriage, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzVR051Fhyo2_1IppanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzVR051Fhyo2_1IppanRow)
            Return rowT_ShzVR051Fhyo2_1IppanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzVR051Fhyo2_1IppanRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzVR051Fhyo2_1IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzVR051Fhyo2_1IppanDataTable = CType(MyBase.Clone,T_ShzVR051Fhyo2_1IppanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzVR051Fhyo2_1IppanDataTable()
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
            Me.columnFhyo2_1Kingaku11D = MyBase.Columns("Fhyo2_1Kingaku11D")
            Me.columnFhyo2_1Kingaku11DKbn = MyBase.Columns("Fhyo2_1Kingaku11DKbn")
            Me.columnFhyo2_1Kingaku11E = MyBase.Columns("Fhyo2_1Kingaku11E")
            Me.columnFhyo2_1Kingaku11EKbn = MyBase.Columns("Fhyo2_1Kingaku11EKbn")
            Me.columnFhyo2_1Kingaku11F = MyBase.Columns("Fhyo2_1Kingaku11F")
            Me.columnFhyo2_1Kingaku12X = MyBase.Columns("Fhyo2_1Kingaku12X")
            Me.columnFhyo2_1Kingaku12D = MyBase.Columns("Fhyo2_1Kingaku12D")
            Me.columnFhyo2_1Kingaku12DKbn = MyBase.Columns("Fhyo2_1Kingaku12DKbn")
            Me.columnFhyo2_1Kingaku12E = MyBase.Columns("Fhyo2_1Kingaku12E")
            Me.columnFhyo2_1Kingaku12EKbn = MyBase.Columns("Fhyo2_1Kingaku12EKbn")
            Me.columnFhyo2_1Kingaku12F = MyBase.Columns("Fhyo2_1Kingaku12F")
            Me.columnFhyo2_1Kingaku13X = MyBase.Columns("Fhyo2_1Kingaku13X")
            Me.columnFhyo2_1Kingaku13E = MyBase.Columns("Fhyo2_1Kingaku13E")
            Me.columnFhyo2_1Kingaku13F = MyBase.Columns("Fhyo2_1Kingaku13F")
            Me.columnFhyo2_1Kingaku14X = MyBase.Columns("Fhyo2_1Kingaku14X")
            Me.columnFhyo2_1Kingaku14E = MyBase.Columns("Fhyo2_1Kingaku14E")
            Me.columnFhyo2_1Kingaku14EKbn = MyBase.Columns("Fhyo2_1Kingaku14EKbn")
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
            Me.columnFhyo2_1Kingaku23E = MyBase.Columns("Fhyo2_1Kingaku23E")
            Me.columnFhyo2_1Kingaku23F = MyBase.Columns("Fhyo2_1Kingaku23F")
            Me.columnFhyo2_1Kingaku24X = MyBase.Columns("Fhyo2_1Kingaku24X")
            Me.columnFhyo2_1Kingaku24D = MyBase.Columns("Fhyo2_1Kingaku24D")
            Me.columnFhyo2_1Kingaku24E = MyBase.Columns("Fhyo2_1Kingaku24E")
            Me.columnFhyo2_1Kingaku24F = MyBase.Columns("Fhyo2_1Kingaku24F")
            Me.columnFhyo2_1Kingaku25X = MyBase.Columns("Fhyo2_1Kingaku25X")
            Me.columnFhyo2_1Kingaku25D = MyBase.Columns("Fhyo2_1Kingaku25D")
            Me.columnFhyo2_1Kingaku25E = MyBase.Columns("Fhyo2_1Kingaku25E")
            Me.columnFhyo2_1Kingaku25F = MyBase.Columns("Fhyo2_1Kingaku25F")
            Me.columnFhyo2_1Kingaku26X = MyBase.Columns("Fhyo2_1Kingaku26X")
            Me.columnFhyo2_1Kingaku26D = MyBase.Columns("Fhyo2_1Kingaku26D")
            Me.columnFhyo2_1Kingaku26DKbn = MyBase.Columns("Fhyo2_1Kingaku26DKbn")
            Me.columnFhyo2_1Kingaku26E = MyBase.Columns("Fhyo2_1Kingaku26E")
            Me.columnFhyo2_1Kingaku26EKbn = MyBase.Columns("Fhyo2_1Kingaku26EKbn")
            Me.columnFhyo2_1Kingaku26F = MyBase.Columns("Fhyo2_1Kingaku26F")
            Me.columnFhyo2_1Kingaku27X = MyBase.Columns("Fhyo2_1Kingaku27X")
            Me.columnFhyo2_1Kingaku27D = MyBase.Columns("Fhyo2_1Kingaku27D")
            Me.columnFhyo2_1Kingaku27DKbn = MyBase.Columns("Fhyo2_1Kingaku27DKbn")
            Me.columnFhyo2_1Kingaku27E = MyBase.Columns("Fhyo2_1Kingaku27E")
            Me.columnFhyo2_1Kingaku27EKbn = MyBase.Columns("Fhyo2_1Kingaku27EKbn")
            Me.columnFhyo2_1Kingaku27F = MyBase.Columns("Fhyo2_1Kingaku27F")
            Me.columnFhyo2_1Kingaku28X = MyBase.Columns("Fhyo2_1Kingaku28X")
            Me.columnFhyo2_1Kingaku28D = MyBase.Columns("Fhyo2_1Kingaku28D")
            Me.columnFhyo2_1Kingaku28E = MyBase.Columns("Fhyo2_1Kingaku28E")
            Me.columnFhyo2_1Kingaku28F = MyBase.Columns("Fhyo2_1Kingaku28F")
            Me.columnFhyo2_1MenzeiUriage = MyBase.Columns("Fhyo2_1MenzeiUriage")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
