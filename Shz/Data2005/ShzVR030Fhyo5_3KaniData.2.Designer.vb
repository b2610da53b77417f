Option Strict Off
Option Explicit On

Partial Public Class ShzVR030Fhyo5_3KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR030Fhyo5_3KaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR030Fhyo5_3KaniRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddT_ShzVR030Fhyo5_3KaniRow(ByVal row As T_ShzVR030Fhyo5_3KaniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddT_ShzVR030Fhyo5_3KaniRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal Fhyo5_3Kingaku1A As Decimal,  _
                    ByVal Fhyo5_3Kingaku1AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku1B As Decimal,  _
                    ByVal Fhyo5_3Kingaku1BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku1C As Decimal,  _
                    ByVal Fhyo5_3Kingaku2A As Decimal,  _
                    ByVal Fhyo5_3Kingaku2B As Decimal,  _
                    ByVal Fhyo5_3Kingaku2C As Decimal,  _
                    ByVal Fhyo5_3Kingaku3A As Decimal,  _
                    ByVal Fhyo5_3Kingaku3B As Decimal,  _
                    ByVal Fhyo5_3Kingaku3C As Decimal,  _
                    ByVal Fhyo5_3Kingaku4A As Decimal,  _
                    ByVal Fhyo5_3Kingaku4B As Decimal,  _
                    ByVal Fhyo5_3Kingaku4C As Decimal,  _
                    ByVal Fhyo5_3Kingaku5A As Decimal,  _
                    ByVal Fhyo5_3Kingaku5B As Decimal,  _
                    ByVal Fhyo5_3Kingaku5C As Decimal,  _
                    ByVal Fhyo5_3Kingaku6A As Decimal,  _
                    ByVal Fhyo5_3Kingaku6AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku6B As Decimal,  _
                    ByVal Fhyo5_3Kingaku6BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku6C As Decimal,  _
                    ByVal Fhyo5_3Kingaku7A As Decimal,  _
                    ByVal Fhyo5_3Kingaku7B As Decimal,  _
                    ByVal Fhyo5_3Kingaku7C As Decimal,  _
                    ByVal Fhyo5_3Kingaku7CWariai As Decimal,  _
                    ByVal Fhyo5_3Kingaku7CWariaiKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku8A As Decimal,  _
                    ByVal Fhyo5_3Kingaku8B As Decimal,  _
                    ByVal Fhyo5_3Kingaku8C As Decimal,  _
                    ByVal Fhyo5_3Kingaku8CWariai As Decimal,  _
                    ByVal Fhyo5_3Kingaku8CWariaiKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku9A As Decimal,  _
                    ByVal Fhyo5_3Kingaku9B As Decimal,  _
                    ByVal Fhyo5_3Kingaku9C As Decimal,  _
                    ByVal Fhyo5_3Kingaku9CWariai As Decimal,  _
                    ByVal Fhyo5_3Kingaku9CWariaiKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku10A As Decimal,  _
                    ByVal Fhyo5_3Kingaku10B As Decimal,  _
                    ByVal Fhyo5_3Kingaku10C As Decimal,  _
                    ByVal Fhyo5_3Kingaku10CWariai As Decimal,  _
                    ByVal Fhyo5_3Kingaku10CWariaiKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku11A As Decimal,  _
                    ByVal Fhyo5_3Kingaku11B As Decimal,  _
                    ByVal Fhyo5_3Kingaku11C As Decimal,  _
                    ByVal Fhyo5_3Kingaku11CWariai As Decimal,  _
                    ByVal Fhyo5_3Kingaku11CWariaiKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku12A As Decimal,  _
                    ByVal Fhyo5_3Kingaku12B As Decimal,  _
                    ByVal Fhyo5_3Kingaku12C As Decimal,  _
                    ByVal Fhyo5_3Kingaku12CWariai As Decimal,  _
                    ByVal Fhyo5_3Kingaku12CWariaiKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku13A As Decimal,  _
                    ByVal Fhyo5_3Kingaku13B As Decimal,  _
                    ByVal Fhyo5_3Kingaku13C As Decimal,  _
                    ByVal Fhyo5_3Kingaku14A As Decimal,  _
                    ByVal Fhyo5_3Kingaku14AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku14B As Decimal,  _
                    ByVal Fhyo5_3Kingaku14BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku14C As Decimal,  _
                    ByVal Fhyo5_3Kingaku15A As Decimal,  _
                    ByVal Fhyo5_3Kingaku15AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku15B As Decimal,  _
                    ByVal Fhyo5_3Kingaku15BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku15C As Decimal,  _
                    ByVal Fhyo5_3Kingaku16A As Decimal,  _
                    ByVal Fhyo5_3Kingaku16AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku16B As Decimal,  _
                    ByVal Fhyo5_3Kingaku16BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku16C As Decimal,  _
                    ByVal Fhyo5_3Kingaku17A As Decimal,  _
                    ByVal Fhyo5_3Kingaku17AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku17B As Decimal,  _
                    ByVal Fhyo5_3Kingaku17BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku17C As Decimal,  _
                    ByVal Fhyo5_3Kingaku18A As Decimal,  _
                    ByVal Fhyo5_3Kingaku18AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku18B As Decimal,  _
                    ByVal Fhyo5_3Kingaku18BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku18C As Decimal,  _
                    ByVal Fhyo5_3Kingaku19A As Decimal,  _
                    ByVal Fhyo5_3Kingaku19AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku19B As Decimal,  _
                    ByVal Fhyo5_3Kingaku19BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku19C As Decimal,  _
                    ByVal Fhyo5_3Kingaku20A As Decimal,  _
                    ByVal Fhyo5_3Kingaku20AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku20B As Decimal,  _
                    ByVal Fhyo5_3Kingaku20BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku20C As Decimal,  _
                    ByVal Fhyo5_3Kingaku21A As Decimal,  _
                    ByVal Fhyo5_3Kingaku21AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku21B As Decimal,  _
                    ByVal Fhyo5_3Kingaku21BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku21CMinashi As String,  _
                    ByVal Fhyo5_3Kingaku21C As Decimal,  _
                    ByVal Fhyo5_3Kingaku22A As Decimal,  _
                    ByVal Fhyo5_3Kingaku22AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku22B As Decimal,  _
                    ByVal Fhyo5_3Kingaku22BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku22C As Decimal,  _
                    ByVal Fhyo5_3Kingaku23A As Decimal,  _
                    ByVal Fhyo5_3Kingaku23AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku23B As Decimal,  _
                    ByVal Fhyo5_3Kingaku23BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku23C As Decimal,  _
                    ByVal Fhyo5_3Kingaku24A As Decimal,  _
                    ByVal Fhyo5_3Kingaku24AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku24B As Decimal,  _
                    ByVal Fhyo5_3Kingaku24BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku24C As Decimal,  _
                    ByVal Fhyo5_3Kingaku25A As Decimal,  _
                    ByVal Fhyo5_3Kingaku25AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku25B As Decimal,  _
                    ByVal Fhyo5_3Kingaku25BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku25C As Decimal,  _
                    ByVal Fhyo5_3Kingaku26A As Decimal,  _
                    ByVal Fhyo5_3Kingaku26AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku26B As Decimal,  _
                    ByVal Fhyo5_3Kingaku26BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku26C As Decimal,  _
                    ByVal Fhyo5_3Kingaku27A As Decimal,  _
                    ByVal Fhyo5_3Kingaku27AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku27B As Decimal,  _
                    ByVal Fhyo5_3Kingaku27BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku27C As Decimal,  _
                    ByVal Fhyo5_3Kingaku28A As Decimal,  _
                    ByVal Fhyo5_3Kingaku28AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku28B As Decimal,  _
                    ByVal Fhyo5_3Kingaku28BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku28C As Decimal,  _
                    ByVal Fhyo5_3Kingaku29A As Decimal,  _
                    ByVal Fhyo5_3Kingaku29AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku29B As Decimal,  _
                    ByVal Fhyo5_3Kingaku29BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku29C As Decimal,  _
                    ByVal Fhyo5_3Kingaku30A As Decimal,  _
                    ByVal Fhyo5_3Kingaku30AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku30B As Decimal,  _
                    ByVal Fhyo5_3Kingaku30BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku30C As Decimal,  _
                    ByVal Fhyo5_3Kingaku31A As Decimal,  _
                    ByVal Fhyo5_3Kingaku31AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku31B As Decimal,  _
                    ByVal Fhyo5_3Kingaku31BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku31C As Decimal,  _
                    ByVal Fhyo5_3Kingaku32A As Decimal,  _
                    ByVal Fhyo5_3Kingaku32AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku32B As Decimal,  _
                    ByVal Fhyo5_3Kingaku32BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku32C As Decimal,  _
                    ByVal Fhyo5_3Kingaku33A As Decimal,  _
                    ByVal Fhyo5_3Kingaku33AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku33B As Decimal,  _
                    ByVal Fhyo5_3Kingaku33BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku33C As Decimal,  _
                    ByVal Fhyo5_3Kingaku34A As Decimal,  _
                    ByVal Fhyo5_3Kingaku34AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku34B As Decimal,  _
                    ByVal Fhyo5_3Kingaku34BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku34C As Decimal,  _
                    ByVal Fhyo5_3Kingaku35A As Decimal,  _
                    ByVal Fhyo5_3Kingaku35AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku35B As Decimal,  _
                    ByVal Fhyo5_3Kingaku35BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku35C As Decimal,  _
                    ByVal Fhyo5_3Kingaku36A As Decimal,  _
                    ByVal Fhyo5_3Kingaku36AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku36B As Decimal,  _
                    ByVal Fhyo5_3Kingaku36BKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku36C As Decimal,  _
                    ByVal Fhyo5_3Kingaku37A As Decimal,  _
                    ByVal Fhyo5_3Kingaku37AKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku37B As Decimal,  _
                    ByVal Fhyo5_3Kingaku37BKbn As Boolean,  _
                    ByVal Fhyo5_3Keisanshiki37C As String,  _
                    ByVal Fhyo5_3Keisanshiki37CKbn As Boolean,  _
                    ByVal Fhyo5_3Kingaku37C As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzVR030Fhyo5_3KaniRow
            Dim rowT_ShzVR030Fhyo5_3KaniRow As T_ShzVR030Fhyo5_3KaniRow = CType(Me.NewRow,T_ShzVR030Fhyo5_3KaniRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo5_3Kingaku1A, Fhyo5_3Kingaku1AKbn, Fhyo5_3Kingaku1B, Fhyo5_3Kingaku1BKbn, Fhyo5_3Kingaku1C, Fhyo5_3Kingaku2A, Fhyo5_3Kingaku2B, Fhyo5_3Kingaku2C, Fhyo5_3Kingaku3A, Fhyo5_3Kingaku3B, Fhyo5_3Kingaku3C, Fhyo5_3Kingaku4A, Fhyo5_3Kingaku4B, Fhyo5_3Kingaku4C, Fhyo5_3Kingaku5A, Fhyo5_3Kingaku5B, Fhyo5_3Kingaku5C, Fhyo5_3Kingaku6A, Fhyo5_3Kingaku6AKbn, Fhyo5_3Kingaku6B, Fhyo5_3Kingaku6BKbn, Fhyo5_3Kingaku6C, Fhyo5_3Kingaku7A, Fhyo5_3Kingaku7B, Fhyo5_3Kingaku7C, Fhyo5_3Kingaku7CWariai, Fhyo5_3Kingaku7CWariaiKbn, Fhyo5_3Kingaku8A, Fhyo5_3Kingaku8B, Fhyo5_3Kingaku8C, Fhyo5_3Kingaku8CWariai, Fhyo5_3Kingaku8CWariaiKbn, Fhyo5_3Kingaku9A, Fhyo5_3Kingaku9B, Fhyo5_3Kingaku9C, Fhyo5_3Kingaku9CWariai, Fhyo5_3Kingaku9CWariaiKbn, Fhyo5_3Kingaku10A, Fhyo5_3Kingaku10B, Fhyo5_3Kingaku10C, Fhyo5_3Kingaku10CWariai, Fhyo5_3Kingaku10CWariaiKbn, Fhyo5_3Kingaku11A, Fhyo5_3Kingaku11B, Fhyo5_3Kingaku11C, Fhyo5_3Kingaku11CWariai, Fhyo5_3Kingaku11CWariaiKbn, Fhyo5_3Kingaku12A, Fhyo5_3Kingaku12B, Fhyo5_3Kingaku12C, Fhyo5_3Kingaku12CWariai, Fhyo5_3Kingaku12CWariaiKbn, Fhyo5_3Kingaku13A, Fhyo5_3Kingaku13B, Fhyo5_3Kingaku13C, Fhyo5_3Kingaku14A, Fhyo5_3Kingaku14AKbn, Fhyo5_3Kingaku14B, Fhyo5_3Kingaku14BKbn, Fhyo5_3Kingaku14C, Fhyo5_3Kingaku15A, Fhyo5_3Kingaku15AKbn, Fhyo5_3Kingaku15B, Fhyo5_3Kingaku15BKbn, Fhyo5_3Kingaku15C, Fhyo5_3Kingaku16A, Fhyo5_3Kingaku16AKbn, Fhyo5_3Kingaku16B, Fhyo5_3Kingaku16BKbn, Fhyo5_3Kingaku16C, Fhyo5_3Kingaku17A, Fhyo5_3Kingaku17AKbn, Fhyo5_3Kingaku17B, Fhyo5_3Kingaku17BKbn, Fhyo5_3Kingaku17C, Fhyo5_3Kingaku18A, Fhyo5_3Kingaku18AKbn, Fhyo5_3Kingaku18B, Fhyo5_3Kingaku18BKbn, Fhyo5_3Kingaku18C, Fhyo5_3Kingaku19A, Fhyo5_3Kingaku19AKbn, Fhyo5_3Kingaku19B, Fhyo5_3Kingaku19BKbn, Fhyo5_3Kingaku19C, Fhyo5_3Kingaku20A, Fhyo5_3Kingaku20AKbn, Fhyo5_3Kingaku20B, Fhyo5_3Kingaku20BKbn, Fhyo5_3Kingaku20C, Fhyo5_3Kingaku21A, Fhyo5_3Kingaku21AKbn, Fhyo5_3Kingaku21B, Fhyo5_3Kingaku21BKbn, Fhyo5_3Kingaku21CMinashi, Fhyo5_3Kingaku21C, Fhyo5_3Kingaku22A, Fhyo5_3Kingaku22AKbn, Fhyo5_3Kingaku22B, Fhyo5_3Kingaku22BKbn, Fhyo5_3Kingaku22C, Fhyo5_3Kingaku23A, Fhyo5_3Kingaku23AKbn, Fhyo5_3Kingaku23B, Fhyo5_3Kingaku23BKbn, Fhyo5_3Kingaku23C, Fhyo5_3Kingaku24A, Fhyo5_3Kingaku24AKbn, Fhyo5_3Kingaku24B, Fhyo5_3Kingaku24BKbn, Fhyo5_3Kingaku24C, Fhyo5_3Kingaku25A, Fhyo5_3Kingaku25AKbn, Fhyo5_3Kingaku25B, Fhyo5_3Kingaku25BKbn, Fhyo5_3Kingaku25C, Fhyo5_3Kingaku26A, Fhyo5_3Kingaku26AKbn, Fhyo5_3Kingaku26B, Fhyo5_3Kingaku26BKbn, Fhyo5_3Kingaku26C, Fhyo5_3Kingaku27A, Fhyo5_3Kingaku27AKbn, Fhyo5_3Kingaku27B, Fhyo5_3Kingaku27BKbn, Fhyo5_3Kingaku27C, Fhyo5_3Kingaku28A, Fhyo5_3Kingaku28AKbn, Fhyo5_3Kingaku28B, Fhyo5_3Kingaku28BKbn, Fhyo5_3Kingaku28C, Fhyo5_3Kingaku29A, Fhyo5_3Kingaku29AKbn, Fhyo5_3Kingaku29B, Fhyo5_3Kingaku29BKbn, Fhyo5_3Kingaku29C, Fhyo5_3Kingaku30A, Fhyo5_3Kingaku30AKbn, Fhyo5_3Kingaku30B, Fhyo5_3Kingaku30BKbn, Fhyo5_3Kingaku30C, Fhyo5_3Kingaku31A, Fhyo5_3Kingaku31AKbn, Fhyo5_3Kingaku31B, Fhyo5_3Kingaku31BKbn, Fhyo5_3Kingaku31C, Fhyo5_3Kingaku32A, Fhyo5_3Kingaku32AKbn, Fhyo5_3Kingaku32B, Fhyo5_3Kingaku32BKbn, Fhyo5_3Kingaku32C, Fhyo5_3Kingaku33A, Fhyo5_3Kingaku33AKbn, Fhyo5_3Kingaku33B, Fhyo5_3Kingaku33BKbn, Fhyo5_3Kingaku33C, Fhyo5_3Kingaku34A, Fhyo5_3Kingaku34AKbn, Fhyo5_3Kingaku34B, Fhyo5_3Kingaku34BKbn, Fhyo5_3Kingaku34C, Fhyo5_3Kingaku35A, Fhyo5_3Kingaku35AKbn, Fhyo5_3Kingaku35B, Fhyo5_3Kingaku35BKbn, Fhyo5_3Kingaku35C, Fhyo5_3Kingaku36A, Fhyo5_3Kingaku36AKbn, Fhyo5_3Kingaku36B, Fhyo5_3Kingaku36BKbn, Fhyo5_3Kingaku36C, Fhyo5_3Kingaku37A, Fhyo5_3Kingaku37AKbn, Fhyo5_3Kingaku37B, Fhyo5_3Kingaku37BKbn, Fhyo5_3Keisanshiki37C, Fhyo5_3Keisanshiki37CKbn, Fhyo5_3Kingaku37C, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzVR030Fhyo5_3KaniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzVR030Fhyo5_3KaniRow)
            Return rowT_ShzVR030Fhyo5_3KaniRow
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzVR030Fhyo5_3KaniRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzVR030Fhyo5_3KaniRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzVR030Fhyo5_3KaniDataTable = CType(MyBase.Clone,T_ShzVR030Fhyo5_3KaniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzVR030Fhyo5_3KaniDataTable()
        End Function
        
    End Class
    
End Class
