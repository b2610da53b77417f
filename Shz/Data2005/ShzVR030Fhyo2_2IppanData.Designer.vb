Partial Public Class ShzVR030Fhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR030Fhyo2_2IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR030Fhyo2_2IppanRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku1A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku1B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku1C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku1CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku1X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku4X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku7X As Global.System.Data.DataColumn
        
        Private columnKazeiUriageRate As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku11C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku11X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku13C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku13X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku14A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku14B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku14C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku14X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku15A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku15B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku15C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku15X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku16A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku16B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku16C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku16X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku17A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku17B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku17C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku17X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku18A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku18B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku18C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku18X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku19A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku19B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku19C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku19X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku20A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku20B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku20C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku20X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku21A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku21B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku21C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku21X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku22A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku22B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku22C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku22X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku23A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku23B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku23C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku23X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku24A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku24AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku24B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku24BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku24C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku24CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku24X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku25A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku25AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku25B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku25BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku25C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku25CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku25X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku26A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku26B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku26C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku26X As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddT_ShzVR030Fhyo2_2IppanRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal Fhyo2_2Kingaku1A As Decimal,  _
                    ByVal Fhyo2_2Kingaku1B As Decimal,  _
                    ByVal Fhyo2_2Kingaku1C As Decimal,  _
                    ByVal Fhyo2_2Kingaku1CKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku1X As Decimal,  _
                    ByVal Fhyo2_2Kingaku4X As Decimal,  _
                    ByVal Fhyo2_2Kingaku7X As Decimal,  _
                    ByVal KazeiUriageRate As Decimal,  _
                    ByVal Fhyo2_2Kingaku9A As Decimal,  _
                    ByVal Fhyo2_2Kingaku9B As Decimal,  _
                    ByVal Fhyo2_2Kingaku9C As Decimal,  _
                    ByVal Fhyo2_2Kingaku9CKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku9X As Decimal,  _
                    ByVal Fhyo2_2Kingaku10A As Decimal,  _
                    ByVal Fhyo2_2Kingaku10AKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku10B As Decimal,  _
                    ByVal Fhyo2_2Kingaku10BKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku10C As Decimal,  _
                    ByVal Fhyo2_2Kingaku10CKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku10X As Decimal,  _
                    ByVal Fhyo2_2Kingaku11C As Decimal,  _
                    ByVal Fhyo2_2Kingaku11X As Decimal,  _
                    ByVal Fhyo2_2Kingaku12C As Decimal,  _
                    ByVal Fhyo2_2Kingaku12CKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku12X As Decimal,  _
                    ByVal Fhyo2_2Kingaku13C As Decimal,  _
                    ByVal Fhyo2_2Kingaku13X As Decimal,  _
                    ByVal Fhyo2_2Kingaku14A As Decimal,  _
                    ByVal Fhyo2_2Kingaku14B As Decimal,  _
                    ByVal Fhyo2_2Kingaku14C As Decimal,  _
                    ByVal Fhyo2_2Kingaku14X As Decimal,  _
                    ByVal Fhyo2_2Kingaku15A As Decimal,  _
                    ByVal Fhyo2_2Kingaku15B As Decimal,  _
                    ByVal Fhyo2_2Kingaku15C As Decimal,  _
                    ByVal Fhyo2_2Kingaku15X As Decimal,  _
                    ByVal Fhyo2_2Kingaku16A As Decimal,  _
                    ByVal Fhyo2_2Kingaku16B As Decimal,  _
                    ByVal Fhyo2_2Kingaku16C As Decimal,  _
                    ByVal Fhyo2_2Kingaku16X As Decimal,  _
                    ByVal Fhyo2_2Kingaku17A As Decimal,  _
                    ByVal Fhyo2_2Kingaku17B As Decimal,  _
                    ByVal Fhyo2_2Kingaku17C As Decimal,  _
                    ByVal Fhyo2_2Kingaku17X As Decimal,  _
                    ByVal Fhyo2_2Kingaku18A As Decimal,  _
                    ByVal Fhyo2_2Kingaku18B As Decimal,  _
                    ByVal Fhyo2_2Kingaku18C As Decimal,  _
                    ByVal Fhyo2_2Kingaku18X As Decimal,  _
                    ByVal Fhyo2_2Kingaku19A As Decimal,  _
                    ByVal Fhyo2_2Kingaku19B As Decimal,  _
                    ByVal Fhyo2_2Kingaku19C As Decimal,  _
                    ByVal Fhyo2_2Kingaku19X As Decimal,  _
                    ByVal Fhyo2_2Kingaku20A As Decimal,  _
                    ByVal Fhyo2_2Kingaku20B As Decimal,  _
                    ByVal Fhyo2_2Kingaku20C As Decimal,  _
                    ByVal Fhyo2_2Kingaku20X As Decimal,  _
                    ByVal Fhyo2_2Kingaku21A As Decimal,  _
                    ByVal Fhyo2_2Kingaku21B As Decimal,  _
                    ByVal Fhyo2_2Kingaku21C As Decimal,  _
                    ByVal Fhyo2_2Kingaku21X As Decimal,  _
                    ByVal Fhyo2_2Kingaku22A As Decimal,  _
                    ByVal Fhyo2_2Kingaku22B As Decimal,  _
                    ByVal Fhyo2_2Kingaku22C As Decimal,  _
                    ByVal Fhyo2_2Kingaku22X As Decimal,  _
                    ByVal Fhyo2_2Kingaku23A As Decimal,  _
                    ByVal Fhyo2_2Kingaku23B As Decimal,  _
                    ByVal Fhyo2_2Kingaku23C As Decimal,  _
                    ByVal Fhyo2_2Kingaku23X As Decimal,  _
                    ByVal Fhyo2_2Kingaku24A As Decimal,  _
                    ByVal Fhyo2_2Kingaku24AKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku24B As Decimal,  _
                    ByVal Fhyo2_2Kingaku24BKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku24C As Decimal,  _
                    ByVal Fhyo2_2Kingaku24CKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku24X As Decimal,  _
                    ByVal Fhyo2_2Kingaku25A As Decimal,  _
                    ByVal Fhyo2_2Kingaku25AKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku25B As Decimal,  _
                    ByVal Fhyo2_2Kingaku25BKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku25C As Decimal,  _
                    ByVal Fhyo2_2Kingaku25CKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku25X As Decimal,  _
                    ByVal Fhyo2_2Kingaku26A As Decimal,  _
                    ByVal Fhyo2_2Kingaku26B As Decimal,  _
                    ByVal Fhyo2_2Kingaku26C As Decimal,  _
                    ByVal Fhyo2_2Kingaku26X As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzVR030Fhyo2_2IppanRow
            Dim rowT_ShzVR030Fhyo2_2IppanRow As T_ShzVR030Fhyo2_2IppanRow = CType(Me.NewRow,T_ShzVR030Fhyo2_2IppanRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo2_2Kingaku1A, Fhyo2_2Kingaku1B, Fhyo2_2Kingaku1C, Fhyo2_2Kingaku1CKbn, Fhyo2_2Kingaku1X, Fhyo2_2Kingaku4X, Fhyo2_2Kingaku7X, KazeiUriageRate, Fhyo2_2Kingaku9A, Fhyo2_2Kingaku9B, Fhyo2_2Kingaku9C, Fhyo2_2Kingaku9CKbn, Fhyo2_2Kingaku9X, Fhyo2_2Kingaku10A, Fhyo2_2Kingaku10AKbn, Fhyo2_2Kingaku10B, Fhyo2_2Kingaku10BKbn, Fhyo2_2Kingaku10C, Fhyo2_2Kingaku10CKbn, Fhyo2_2Kingaku10X, Fhyo2_2Kingaku11C, Fhyo2_2Kingaku11X, Fhyo2_2Kingaku12C, Fhyo2_2Kingaku12CKbn, Fhyo2_2Kingaku12X, Fhyo2_2Kingaku13C, Fhyo2_2Kingaku13X, Fhyo2_2Kingaku14A, Fhyo2_2Kingaku14B, Fhyo2_2Kingaku14C, Fhyo2_2Kingaku14X, Fhyo2_2Kingaku15A, Fhyo2_2Kingaku15B, Fhyo2_2Kingaku15C, Fhyo2_2Kingaku15X, Fhyo2_2Kingaku16A, Fhyo2_2Kingaku16B, Fhyo2_2Kingaku16C, Fhyo2_2Kingaku16X, Fhyo2_2Kingaku17A, Fhyo2_2Kingaku17B, Fhyo2_2Kingaku17C, Fhyo2_2Kingaku17X, Fhyo2_2Kingaku18A, Fhyo2_2Kingaku18B, Fhyo2_2Kingaku18C, Fhyo2_2Kingaku18X, Fhyo2_2Kingaku19A, Fhyo2_2Kingaku19B, Fhyo2_2Kingaku19C, Fhyo2_2Kingaku19X, Fhyo2_2Kingaku20A, Fhyo2_2Kingaku20B, Fhyo2_2Kingaku20C, Fhyo2_2Kingaku20X, Fhyo2_2Kingaku21A, Fhyo2_2Kingaku21B, Fhyo2_2Kingaku21C, Fhyo2_2Kingaku21X, Fhyo2_2Kingaku22A, Fhyo2_2Kingaku22B, Fhyo2_2Kingaku22C, Fhyo2_2Kingaku22X, Fhyo2_2Kingaku23A, Fhyo2_2Kingaku23B, Fhyo2_2Kingaku23C, Fhyo2_2Kingaku23X, Fhyo2_2Kingaku24A, Fhyo2_2Kingaku24AKbn, Fhyo2_2Kingaku24B, Fhyo2_2Kingaku24BKbn, Fhyo2_2Kingaku24C, Fhyo2_2Kingaku24CKbn, Fhyo2_2Kingaku24X, Fhyo2_2Kingaku25A, Fhyo2_2Kingaku25AKbn, Fhyo2_2Kingaku25B, Fhyo2_2Kingaku25BKbn, Fhyo2_2Kingaku25C, Fhyo2_2Kingaku25CKbn, Fhyo2_2Kingaku25X, Fhyo2_2Kingaku26A, Fhyo2_2Kingaku26B, Fhyo2_2Kingaku26C, Fhyo2_2Kingaku26X, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzVR030Fhyo2_2IppanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzVR030Fhyo2_2IppanRow)
            Return rowT_ShzVR030Fhyo2_2IppanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzVR030Fhyo2_2IppanRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzVR030Fhyo2_2IppanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzVR030Fhyo2_2IppanDataTable = CType(MyBase.Clone,T_ShzVR030Fhyo2_2IppanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzVR030Fhyo2_2IppanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo2_2Kingaku1A = MyBase.Columns("Fhyo2_2Kingaku1A")
            Me.columnFhyo2_2Kingaku1B = MyBase.Columns("Fhyo2_2Kingaku1B")
            Me.columnFhyo2_2Kingaku1C = MyBase.Columns("Fhyo2_2Kingaku1C")
            Me.columnFhyo2_2Kingaku1CKbn = MyBase.Columns("Fhyo2_2Kingaku1CKbn")
            Me.columnFhyo2_2Kingaku1X = MyBase.Columns("Fhyo2_2Kingaku1X")
            Me.columnFhyo2_2Kingaku4X = MyBase.Columns("Fhyo2_2Kingaku4X")
            Me.columnFhyo2_2Kingaku7X = MyBase.Columns("Fhyo2_2Kingaku7X")
            Me.columnKazeiUriageRate = MyBase.Columns("KazeiUriageRate")
            Me.columnFhyo2_2Kingaku9A = MyBase.Columns("Fhyo2_2Kingaku9A")
            Me.columnFhyo2_2Kingaku9B = MyBase.Columns("Fhyo2_2Kingaku9B")
            Me.columnFhyo2_2Kingaku9C = MyBase.Columns("Fhyo2_2Kingaku9C")
            Me.columnFhyo2_2Kingaku9CKbn = MyBase.Columns("Fhyo2_2Kingaku9CKbn")
            Me.columnFhyo2_2Kingaku9X = MyBase.Columns("Fhyo2_2Kingaku9X")
            Me.columnFhyo2_2Kingaku10A = MyBase.Columns("Fhyo2_2Kingaku10A")
            Me.columnFhyo2_2Kingaku10AKbn = MyBase.Columns("Fhyo2_2Kingaku10AKbn")
            Me.columnFhyo2_2Kingaku10B = MyBase.Columns("Fhyo2_2Kingaku10B")
            Me.columnFhyo2_2Kingaku10BKbn = MyBase.Columns("Fhyo2_2Kingaku10BKbn")
            Me.columnFhyo2_2Kingaku10C = MyBase.Columns("Fhyo2_2Kingaku10C")
            Me.columnFhyo2_2Kingaku10CKbn = MyBase.Columns("Fhyo2_2Kingaku10CKbn")
            Me.columnFhyo2_2Kingaku10X = MyBase.Columns("Fhyo2_2Kingaku10X")
            Me.columnFhyo2_2Kingaku11C = MyBase.Columns("Fhyo2_2Kingaku11C")
            Me.columnFhyo2_2Kingaku11X = MyBase.Columns("Fhyo2_2Kingaku11X")
            Me.columnFhyo2_2Kingaku12C = MyBase.Columns("Fhyo2_2Kingaku12C")
            Me.columnFhyo2_2Kingaku12CKbn = MyBase.Columns("Fhyo2_2Kingaku12CKbn")
            Me.columnFhyo2_2Kingaku12X = MyBase.Columns("Fhyo2_2Kingaku12X")
            Me.columnFhyo2_2Kingaku13C = MyBase.Columns("Fhyo2_2Kingaku13C")
            Me.columnFhyo2_2Kingaku13X = MyBase.Columns("Fhyo2_2Kingaku13X")
            Me.columnFhyo2_2Kingaku14A = MyBase.Columns("Fhyo2_2Kingaku14A")
            Me.columnFhyo2_2Kingaku14B = MyBase.Columns("Fhyo2_2Kingaku14B")
            Me.columnFhyo2_2Kingaku14C = MyBase.Columns("Fhyo2_2Kingaku14C")
            Me.columnFhyo2_2Kingaku14X = MyBase.Columns("Fhyo2_2Kingaku14X")
            Me.columnFhyo2_2Kingaku15A = MyBase.Columns("Fhyo2_2Kingaku15A")
            Me.columnFhyo2_2Kingaku15B = MyBase.Columns("Fhyo2_2Kingaku15B")
            Me.columnFhyo2_2Kingaku15C = MyBase.Columns("Fhyo2_2Kingaku15C")
            Me.columnFhyo2_2Kingaku15X = MyBase.Columns("Fhyo2_2Kingaku15X")
            Me.columnFhyo2_2Kingaku16A = MyBase.Columns("Fhyo2_2Kingaku16A")
            Me.columnFhyo2_2Kingaku16B = MyBase.Columns("Fhyo2_2Kingaku16B")
            Me.columnFhyo2_2Kingaku16C = MyBase.Columns("Fhyo2_2Kingaku16C")
            Me.columnFhyo2_2Kingaku16X = MyBase.Columns("Fhyo2_2Kingaku16X")
            Me.columnFhyo2_2Kingaku17A = MyBase.Columns("Fhyo2_2Kingaku17A")
            Me.columnFhyo2_2Kingaku17B = MyBase.Columns("Fhyo2_2Kingaku17B")
            Me.columnFhyo2_2Kingaku17C = MyBase.Columns("Fhyo2_2Kingaku17C")
            Me.columnFhyo2_2Kingaku17X = MyBase.Columns("Fhyo2_2Kingaku17X")
            Me.columnFhyo2_2Kingaku18A = MyBase.Columns("Fhyo2_2Kingaku18A")
            Me.columnFhyo2_2Kingaku18B = MyBase.Columns("Fhyo2_2Kingaku18B")
            Me.columnFhyo2_2Kingaku18C = MyBase.Columns("Fhyo2_2Kingaku18C")
            Me.columnFhyo2_2Kingaku18X = MyBase.Columns("Fhyo2_2Kingaku18X")
            Me.columnFhyo2_2Kingaku19A = MyBase.Columns("Fhyo2_2Kingaku19A")
            Me.columnFhyo2_2Kingaku19B = MyBase.Columns("Fhyo2_2Kingaku19B")
            Me.columnFhyo2_2Kingaku19C = MyBase.Columns("Fhyo2_2Kingaku19C")
            Me.columnFhyo2_2Kingaku19X = MyBase.Columns("Fhyo2_2Kingaku19X")
            Me.columnFhyo2_2Kingaku20A = MyBase.Columns("Fhyo2_2Kingaku20A")
            Me.columnFhyo2_2Kingaku20B = MyBase.Columns("Fhyo2_2Kingaku20B")
            Me.columnFhyo2_2Kingaku20C = MyBase.Columns("Fhyo2_2Kingaku20C")
            Me.columnFhyo2_2Kingaku20X = MyBase.Columns("Fhyo2_2Kingaku20X")
            Me.columnFhyo2_2Kingaku21A = MyBase.Columns("Fhyo2_2Kingaku21A")
            Me.columnFhyo2_2Kingaku21B = MyBase.Columns("Fhyo2_2Kingaku21B")
            Me.columnFhyo2_2Kingaku21C = MyBase.Columns("Fhyo2_2Kingaku21C")
            Me.columnFhyo2_2Kingaku21X = MyBase.Columns("Fhyo2_2Kingaku21X")
            Me.columnFhyo2_2Kingaku22A = MyBase.Columns("Fhyo2_2Kingaku22A")
            Me.columnFhyo2_2Kingaku22B = MyBase.Columns("Fhyo2_2Kingaku22B")
            Me.columnFhyo2_2Kingaku22C = MyBase.Columns("Fhyo2_2Kingaku22C")
            Me.columnFhyo2_2Kingaku22X = MyBase.Columns("Fhyo2_2Kingaku22X")
            Me.columnFhyo2_2Kingaku23A = MyBase.Columns("Fhyo2_2Kingaku23A")
            Me.columnFhyo2_2Kingaku23B = MyBase.Columns("Fhyo2_2Kingaku23B")
            Me.columnFhyo2_2Kingaku23C = MyBase.Columns("Fhyo2_2Kingaku23C")
            Me.columnFhyo2_2Kingaku23X = MyBase.Columns("Fhyo2_2Kingaku23X")
            Me.columnFhyo2_2Kingaku24A = MyBase.Columns("Fhyo2_2Kingaku24A")
            Me.columnFhyo2_2Kingaku24AKbn = MyBase.Columns("Fhyo2_2Kingaku24AKbn")
            Me.columnFhyo2_2Kingaku24B = MyBase.Columns("Fhyo2_2Kingaku24B")
            Me.columnFhyo2_2Kingaku24BKbn = MyBase.Columns("Fhyo2_2Kingaku24BKbn")
            Me.columnFhyo2_2Kingaku24C = MyBase.Columns("Fhyo2_2Kingaku24C")
            Me.columnFhyo2_2Kingaku24CKbn = MyBase.Columns("Fhyo2_2Kingaku24CKbn")
            Me.columnFhyo2_2Kingaku24X = MyBase.Columns("Fhyo2_2Kingaku24X")
            Me.columnFhyo2_2Kingaku25A = MyBase.Columns("Fhyo2_2Kingaku25A")
            Me.columnFhyo2_2Kingaku25AKbn = MyBase.Columns("Fhyo2_2Kingaku25AKbn")
            Me.columnFhyo2_2Kingaku25B = MyBase.Columns("Fhyo2_2Kingaku25B")
            Me.columnFhyo2_2Kingaku25BKbn = MyBase.Columns("Fhyo2_2Kingaku25BKbn")
            Me.columnFhyo2_2Kingaku25C = MyBase.Columns("Fhyo2_2Kingaku25C")
            Me.columnFhyo2_2Kingaku25CKbn = MyBase.Columns("Fhyo2_2Kingaku25CKbn")
            Me.columnFhyo2_2Kingaku25X = MyBase.Columns("Fhyo2_2Kingaku25X")
            Me.columnFhyo2_2Kingaku26A = MyBase.Columns("Fhyo2_2Kingaku26A")
            Me.columnFhyo2_2Kingaku26B = MyBase.Columns("Fhyo2_2Kingaku26B")
            Me.columnFhyo2_2Kingaku26C = MyBase.Columns("Fhyo2_2Kingaku26C")
            Me.columnFhyo2_2Kingaku26X = MyBase.Columns("Fhyo2_2Kingaku26X")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
