Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo5_2KaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerFhyo5_2KaniRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddT_Shz10PerFhyo5_2KaniRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal Fhyo5_2Kingaku1A As Decimal,  _
                    ByVal Fhyo5_2Kingaku1AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku1B As Decimal,  _
                    ByVal Fhyo5_2Kingaku1BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku1C As Decimal,  _
                    ByVal Fhyo5_2Kingaku1CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku1X As Decimal,  _
                    ByVal Fhyo5_2Kingaku2A As Decimal,  _
                    ByVal Fhyo5_2Kingaku2B As Decimal,  _
                    ByVal Fhyo5_2Kingaku2C As Decimal,  _
                    ByVal Fhyo5_2Kingaku2X As Decimal,  _
                    ByVal Fhyo5_2Kingaku3A As Decimal,  _
                    ByVal Fhyo5_2Kingaku3B As Decimal,  _
                    ByVal Fhyo5_2Kingaku3C As Decimal,  _
                    ByVal Fhyo5_2Kingaku3X As Decimal,  _
                    ByVal Fhyo5_2Kingaku4A As Decimal,  _
                    ByVal Fhyo5_2Kingaku4B As Decimal,  _
                    ByVal Fhyo5_2Kingaku4C As Decimal,  _
                    ByVal Fhyo5_2Kingaku4X As Decimal,  _
                    ByVal Fhyo5_2Kingaku5A As Decimal,  _
                    ByVal Fhyo5_2Kingaku5B As Decimal,  _
                    ByVal Fhyo5_2Kingaku5C As Decimal,  _
                    ByVal Fhyo5_2Kingaku5X As Decimal,  _
                    ByVal Fhyo5_2Kingaku6A As Decimal,  _
                    ByVal Fhyo5_2Kingaku6AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku6B As Decimal,  _
                    ByVal Fhyo5_2Kingaku6BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku6C As Decimal,  _
                    ByVal Fhyo5_2Kingaku6CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku6X As Decimal,  _
                    ByVal Fhyo5_2Kingaku7A As Decimal,  _
                    ByVal Fhyo5_2Kingaku7B As Decimal,  _
                    ByVal Fhyo5_2Kingaku7C As Decimal,  _
                    ByVal Fhyo5_2Kingaku7X As Decimal,  _
                    ByVal Fhyo5_2Kingaku8A As Decimal,  _
                    ByVal Fhyo5_2Kingaku8B As Decimal,  _
                    ByVal Fhyo5_2Kingaku8C As Decimal,  _
                    ByVal Fhyo5_2Kingaku8X As Decimal,  _
                    ByVal Fhyo5_2Kingaku9A As Decimal,  _
                    ByVal Fhyo5_2Kingaku9B As Decimal,  _
                    ByVal Fhyo5_2Kingaku9C As Decimal,  _
                    ByVal Fhyo5_2Kingaku9X As Decimal,  _
                    ByVal Fhyo5_2Kingaku10A As Decimal,  _
                    ByVal Fhyo5_2Kingaku10B As Decimal,  _
                    ByVal Fhyo5_2Kingaku10C As Decimal,  _
                    ByVal Fhyo5_2Kingaku10X As Decimal,  _
                    ByVal Fhyo5_2Kingaku11A As Decimal,  _
                    ByVal Fhyo5_2Kingaku11B As Decimal,  _
                    ByVal Fhyo5_2Kingaku11C As Decimal,  _
                    ByVal Fhyo5_2Kingaku11X As Decimal,  _
                    ByVal Fhyo5_2Kingaku12A As Decimal,  _
                    ByVal Fhyo5_2Kingaku12B As Decimal,  _
                    ByVal Fhyo5_2Kingaku12C As Decimal,  _
                    ByVal Fhyo5_2Kingaku12X As Decimal,  _
                    ByVal Fhyo5_2Kingaku13A As Decimal,  _
                    ByVal Fhyo5_2Kingaku13B As Decimal,  _
                    ByVal Fhyo5_2Kingaku13C As Decimal,  _
                    ByVal Fhyo5_2Kingaku13X As Decimal,  _
                    ByVal Fhyo5_2Kingaku14A As Decimal,  _
                    ByVal Fhyo5_2Kingaku14AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku14B As Decimal,  _
                    ByVal Fhyo5_2Kingaku14BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku14C As Decimal,  _
                    ByVal Fhyo5_2Kingaku14CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku14X As Decimal,  _
                    ByVal Fhyo5_2Kingaku15A As Decimal,  _
                    ByVal Fhyo5_2Kingaku15AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku15B As Decimal,  _
                    ByVal Fhyo5_2Kingaku15BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku15C As Decimal,  _
                    ByVal Fhyo5_2Kingaku15CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku15X As Decimal,  _
                    ByVal Fhyo5_2Kingaku16A As Decimal,  _
                    ByVal Fhyo5_2Kingaku16AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku16B As Decimal,  _
                    ByVal Fhyo5_2Kingaku16BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku16C As Decimal,  _
                    ByVal Fhyo5_2Kingaku16CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku16X As Decimal,  _
                    ByVal Fhyo5_2Kingaku17A As Decimal,  _
                    ByVal Fhyo5_2Kingaku17AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku17B As Decimal,  _
                    ByVal Fhyo5_2Kingaku17BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku17C As Decimal,  _
                    ByVal Fhyo5_2Kingaku17CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku17X As Decimal,  _
                    ByVal Fhyo5_2Kingaku18A As Decimal,  _
                    ByVal Fhyo5_2Kingaku18AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku18B As Decimal,  _
                    ByVal Fhyo5_2Kingaku18BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku18C As Decimal,  _
                    ByVal Fhyo5_2Kingaku18CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku18X As Decimal,  _
                    ByVal Fhyo5_2Kingaku19A As Decimal,  _
                    ByVal Fhyo5_2Kingaku19AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku19B As Decimal,  _
                    ByVal Fhyo5_2Kingaku19BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku19C As Decimal,  _
                    ByVal Fhyo5_2Kingaku19CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku19X As Decimal,  _
                    ByVal Fhyo5_2Kingaku20A As Decimal,  _
                    ByVal Fhyo5_2Kingaku20AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku20B As Decimal,  _
                    ByVal Fhyo5_2Kingaku20BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku20C As Decimal,  _
                    ByVal Fhyo5_2Kingaku20CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku20X As Decimal,  _
                    ByVal Fhyo5_2Kingaku21AMinashi As String,  _
                    ByVal Fhyo5_2Kingaku21A As Decimal,  _
                    ByVal Fhyo5_2Kingaku21AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku21BMinashi As String,  _
                    ByVal Fhyo5_2Kingaku21B As Decimal,  _
                    ByVal Fhyo5_2Kingaku21BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku21CMinashi As String,  _
                    ByVal Fhyo5_2Kingaku21C As Decimal,  _
                    ByVal Fhyo5_2Kingaku21CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku21XMinashi As String,  _
                    ByVal Fhyo5_2Kingaku21X As Decimal,  _
                    ByVal Fhyo5_2Kingaku22A As Decimal,  _
                    ByVal Fhyo5_2Kingaku22AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku22B As Decimal,  _
                    ByVal Fhyo5_2Kingaku22BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku22C As Decimal,  _
                    ByVal Fhyo5_2Kingaku22CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku22X As Decimal,  _
                    ByVal Fhyo5_2Kingaku23A As Decimal,  _
                    ByVal Fhyo5_2Kingaku23AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku23B As Decimal,  _
                    ByVal Fhyo5_2Kingaku23BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku23C As Decimal,  _
                    ByVal Fhyo5_2Kingaku23CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku23X As Decimal,  _
                    ByVal Fhyo5_2Kingaku24A As Decimal,  _
                    ByVal Fhyo5_2Kingaku24AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku24B As Decimal,  _
                    ByVal Fhyo5_2Kingaku24BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku24C As Decimal,  _
                    ByVal Fhyo5_2Kingaku24CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku24X As Decimal,  _
                    ByVal Fhyo5_2Kingaku25A As Decimal,  _
                    ByVal Fhyo5_2Kingaku25AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku25B As Decimal,  _
                    ByVal Fhyo5_2Kingaku25BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku25C As Decimal,  _
                    ByVal Fhyo5_2Kingaku25CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku25X As Decimal,  _
                    ByVal Fhyo5_2Kingaku26A As Decimal,  _
                    ByVal Fhyo5_2Kingaku26AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku26B As Decimal,  _
                    ByVal Fhyo5_2Kingaku26BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku26C As Decimal,  _
                    ByVal Fhyo5_2Kingaku26CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku26X As Decimal,  _
                    ByVal Fhyo5_2Kingaku27A As Decimal,  _
                    ByVal Fhyo5_2Kingaku27AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku27B As Decimal,  _
                    ByVal Fhyo5_2Kingaku27BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku27C As Decimal,  _
                    ByVal Fhyo5_2Kingaku27CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku27X As Decimal,  _
                    ByVal Fhyo5_2Kingaku28A As Decimal,  _
                    ByVal Fhyo5_2Kingaku28AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku28B As Decimal,  _
                    ByVal Fhyo5_2Kingaku28BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku28C As Decimal,  _
                    ByVal Fhyo5_2Kingaku28CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku28X As Decimal,  _
                    ByVal Fhyo5_2Kingaku29A As Decimal,  _
                    ByVal Fhyo5_2Kingaku29AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku29B As Decimal,  _
                    ByVal Fhyo5_2Kingaku29BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku29C As Decimal,  _
                    ByVal Fhyo5_2Kingaku29CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku29X As Decimal,  _
                    ByVal Fhyo5_2Kingaku30A As Decimal,  _
                    ByVal Fhyo5_2Kingaku30AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku30B As Decimal,  _
                    ByVal Fhyo5_2Kingaku30BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku30C As Decimal,  _
                    ByVal Fhyo5_2Kingaku30CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku30X As Decimal,  _
                    ByVal Fhyo5_2Kingaku31A As Decimal,  _
                    ByVal Fhyo5_2Kingaku31AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku31B As Decimal,  _
                    ByVal Fhyo5_2Kingaku31BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku31C As Decimal,  _
                    ByVal Fhyo5_2Kingaku31CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku31X As Decimal,  _
                    ByVal Fhyo5_2Kingaku32A As Decimal,  _
                    ByVal Fhyo5_2Kingaku32AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku32B As Decimal,  _
                    ByVal Fhyo5_2Kingaku32BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku32C As Decimal,  _
                    ByVal Fhyo5_2Kingaku32CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku32X As Decimal,  _
                    ByVal Fhyo5_2Kingaku33A As Decimal,  _
                    ByVal Fhyo5_2Kingaku33AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku33B As Decimal,  _
                    ByVal Fhyo5_2Kingaku33BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku33C As Decimal,  _
                    ByVal Fhyo5_2Kingaku33CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku33X As Decimal,  _
                    ByVal Fhyo5_2Kingaku34A As Decimal,  _
                    ByVal Fhyo5_2Kingaku34AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku34B As Decimal,  _
                    ByVal Fhyo5_2Kingaku34BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku34C As Decimal,  _
                    ByVal Fhyo5_2Kingaku34CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku34X As Decimal,  _
                    ByVal Fhyo5_2Kingaku35A As Decimal,  _
                    ByVal Fhyo5_2Kingaku35AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku35B As Decimal,  _
                    ByVal Fhyo5_2Kingaku35BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku35C As Decimal,  _
                    ByVal Fhyo5_2Kingaku35CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku35X As Decimal,  _
                    ByVal Fhyo5_2Kingaku36A As Decimal,  _
                    ByVal Fhyo5_2Kingaku36AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku36B As Decimal,  _
                    ByVal Fhyo5_2Kingaku36BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku36C As Decimal,  _
                    ByVal Fhyo5_2Kingaku36CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku36X As Decimal,  _
                    ByVal Fhyo5_2Keisanshiki37A As String,  _
                    ByVal Fhyo5_2Keisanshiki37AKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku37A As Decimal,  _
                    ByVal Fhyo5_2Kingaku37AKbn As Boolean,  _
                    ByVal Fhyo5_2Keisanshiki37B As String,  _
                    ByVal Fhyo5_2Keisanshiki37BKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku37B As Decimal,  _
                    ByVal Fhyo5_2Kingaku37BKbn As Boolean,  _
                    ByVal Fhyo5_2Keisanshiki37C As String,  _
                    ByVal Fhyo5_2Keisanshiki37CKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku37C As Decimal,  _
                    ByVal Fhyo5_2Kingaku37CKbn As Boolean,  _
                    ByVal Fhyo5_2Keisanshiki37X As String,  _
                    ByVal Fhyo5_2Keisanshiki37XKbn As Boolean,  _
                    ByVal Fhyo5_2Kingaku37X As Decimal,  _
                    ByVal RowVersion As Byte(),  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_Shz10PerFhyo5_2KaniRow
            Dim rowT_Shz10PerFhyo5_2KaniRow As T_Shz10PerFhyo5_2KaniRow = CType(Me.NewRow,T_Shz10PerFhyo5_2KaniRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo5_2Kingaku1A, Fhyo5_2Kingaku1AKbn, Fhyo5_2Kingaku1B, Fhyo5_2Kingaku1BKbn, Fhyo5_2Kingaku1C, Fhyo5_2Kingaku1CKbn, Fhyo5_2Kingaku1X, Fhyo5_2Kingaku2A, Fhyo5_2Kingaku2B, Fhyo5_2Kingaku2C, Fhyo5_2Kingaku2X, Fhyo5_2Kingaku3A, Fhyo5_2Kingaku3B, Fhyo5_2Kingaku3C, Fhyo5_2Kingaku3X, Fhyo5_2Kingaku4A, Fhyo5_2Kingaku4B, Fhyo5_2Kingaku4C, Fhyo5_2Kingaku4X, Fhyo5_2Kingaku5A, Fhyo5_2Kingaku5B, Fhyo5_2Kingaku5C, Fhyo5_2Kingaku5X, Fhyo5_2Kingaku6A, Fhyo5_2Kingaku6AKbn, Fhyo5_2Kingaku6B, Fhyo5_2Kingaku6BKbn, Fhyo5_2Kingaku6C, Fhyo5_2Kingaku6CKbn, Fhyo5_2Kingaku6X, Fhyo5_2Kingaku7A, Fhyo5_2Kingaku7B, Fhyo5_2Kingaku7C, Fhyo5_2Kingaku7X, Fhyo5_2Kingaku8A, Fhyo5_2Kingaku8B, Fhyo5_2Kingaku8C, Fhyo5_2Kingaku8X, Fhyo5_2Kingaku9A, Fhyo5_2Kingaku9B, Fhyo5_2Kingaku9C, Fhyo5_2Kingaku9X, Fhyo5_2Kingaku10A, Fhyo5_2Kingaku10B, Fhyo5_2Kingaku10C, Fhyo5_2Kingaku10X, Fhyo5_2Kingaku11A, Fhyo5_2Kingaku11B, Fhyo5_2Kingaku11C, Fhyo5_2Kingaku11X, Fhyo5_2Kingaku12A, Fhyo5_2Kingaku12B, Fhyo5_2Kingaku12C, Fhyo5_2Kingaku12X, Fhyo5_2Kingaku13A, Fhyo5_2Kingaku13B, Fhyo5_2Kingaku13C, Fhyo5_2Kingaku13X, Fhyo5_2Kingaku14A, Fhyo5_2Kingaku14AKbn, Fhyo5_2Kingaku14B, Fhyo5_2Kingaku14BKbn, Fhyo5_2Kingaku14C, Fhyo5_2Kingaku14CKbn, Fhyo5_2Kingaku14X, Fhyo5_2Kingaku15A, Fhyo5_2Kingaku15AKbn, Fhyo5_2Kingaku15B, Fhyo5_2Kingaku15BKbn, Fhyo5_2Kingaku15C, Fhyo5_2Kingaku15CKbn, Fhyo5_2Kingaku15X, Fhyo5_2Kingaku16A, Fhyo5_2Kingaku16AKbn, Fhyo5_2Kingaku16B, Fhyo5_2Kingaku16BKbn, Fhyo5_2Kingaku16C, Fhyo5_2Kingaku16CKbn, Fhyo5_2Kingaku16X, Fhyo5_2Kingaku17A, Fhyo5_2Kingaku17AKbn, Fhyo5_2Kingaku17B, Fhyo5_2Kingaku17BKbn, Fhyo5_2Kingaku17C, Fhyo5_2Kingaku17CKbn, Fhyo5_2Kingaku17X, Fhyo5_2Kingaku18A, Fhyo5_2Kingaku18AKbn, Fhyo5_2Kingaku18B, Fhyo5_2Kingaku18BKbn, Fhyo5_2Kingaku18C, Fhyo5_2Kingaku18CKbn, Fhyo5_2Kingaku18X, Fhyo5_2Kingaku19A, Fhyo5_2Kingaku19AKbn, Fhyo5_2Kingaku19B, Fhyo5_2Kingaku19BKbn, Fhyo5_2Kingaku19C, Fhyo5_2Kingaku19CKbn, Fhyo5_2Kingaku19X, Fhyo5_2Kingaku20A, Fhyo5_2Kingaku20AKbn, Fhyo5_2Kingaku20B, Fhyo5_2Kingaku20BKbn, Fhyo5_2Kingaku20C, Fhyo5_2Kingaku20CKbn, Fhyo5_2Kingaku20X, Fhyo5_2Kingaku21AMinashi, Fhyo5_2Kingaku21A, Fhyo5_2Kingaku21AKbn, Fhyo5_2Kingaku21BMinashi, Fhyo5_2Kingaku21B, Fhyo5_2Kingaku21BKbn, Fhyo5_2Kingaku21CMinashi, Fhyo5_2Kingaku21C, Fhyo5_2Kingaku21CKbn, Fhyo5_2Kingaku21XMinashi, Fhyo5_2Kingaku21X, Fhyo5_2Kingaku22A, Fhyo5_2Kingaku22AKbn, Fhyo5_2Kingaku22B, Fhyo5_2Kingaku22BKbn, Fhyo5_2Kingaku22C, Fhyo5_2Kingaku22CKbn, Fhyo5_2Kingaku22X, Fhyo5_2Kingaku23A, Fhyo5_2Kingaku23AKbn, Fhyo5_2Kingaku23B, Fhyo5_2Kingaku23BKbn, Fhyo5_2Kingaku23C, Fhyo5_2Kingaku23CKbn, Fhyo5_2Kingaku23X, Fhyo5_2Kingaku24A, Fhyo5_2Kingaku24AKbn, Fhyo5_2Kingaku24B, Fhyo5_2Kingaku24BKbn, Fhyo5_2Kingaku24C, Fhyo5_2Kingaku24CKbn, Fhyo5_2Kingaku24X, Fhyo5_2Kingaku25A, Fhyo5_2Kingaku25AKbn, Fhyo5_2Kingaku25B, Fhyo5_2Kingaku25BKbn, Fhyo5_2Kingaku25C, Fhyo5_2Kingaku25CKbn, Fhyo5_2Kingaku25X, Fhyo5_2Kingaku26A, Fhyo5_2Kingaku26AKbn, Fhyo5_2Kingaku26B, Fhyo5_2Kingaku26BKbn, Fhyo5_2Kingaku26C, Fhyo5_2Kingaku26CKbn, Fhyo5_2Kingaku26X, Fhyo5_2Kingaku27A, Fhyo5_2Kingaku27AKbn, Fhyo5_2Kingaku27B, Fhyo5_2Kingaku27BKbn, Fhyo5_2Kingaku27C, Fhyo5_2Kingaku27CKbn, Fhyo5_2Kingaku27X, Fhyo5_2Kingaku28A, Fhyo5_2Kingaku28AKbn, Fhyo5_2Kingaku28B, Fhyo5_2Kingaku28BKbn, Fhyo5_2Kingaku28C, Fhyo5_2Kingaku28CKbn, Fhyo5_2Kingaku28X, Fhyo5_2Kingaku29A, Fhyo5_2Kingaku29AKbn, Fhyo5_2Kingaku29B, Fhyo5_2Kingaku29BKbn, Fhyo5_2Kingaku29C, Fhyo5_2Kingaku29CKbn, Fhyo5_2Kingaku29X, Fhyo5_2Kingaku30A, Fhyo5_2Kingaku30AKbn, Fhyo5_2Kingaku30B, Fhyo5_2Kingaku30BKbn, Fhyo5_2Kingaku30C, Fhyo5_2Kingaku30CKbn, Fhyo5_2Kingaku30X, Fhyo5_2Kingaku31A, Fhyo5_2Kingaku31AKbn, Fhyo5_2Kingaku31B, Fhyo5_2Kingaku31BKbn, Fhyo5_2Kingaku31C, Fhyo5_2Kingaku31CKbn, Fhyo5_2Kingaku31X, Fhyo5_2Kingaku32A, Fhyo5_2Kingaku32AKbn, Fhyo5_2Kingaku32B, Fhyo5_2Kingaku32BKbn, Fhyo5_2Kingaku32C, Fhyo5_2Kingaku32CKbn, Fhyo5_2Kingaku32X, Fhyo5_2Kingaku33A, Fhyo5_2Kingaku33AKbn, Fhyo5_2Kingaku33B, Fhyo5_2Kingaku33BKbn, Fhyo5_2Kingaku33C, Fhyo5_2Kingaku33CKbn, Fhyo5_2Kingaku33X, Fhyo5_2Kingaku34A, Fhyo5_2Kingaku34AKbn, Fhyo5_2Kingaku34B, Fhyo5_2Kingaku34BKbn, Fhyo5_2Kingaku34C, Fhyo5_2Kingaku34CKbn, Fhyo5_2Kingaku34X, Fhyo5_2Kingaku35A, Fhyo5_2Kingaku35AKbn, Fhyo5_2Kingaku35B, Fhyo5_2Kingaku35BKbn, Fhyo5_2Kingaku35C, Fhyo5_2Kingaku35CKbn, Fhyo5_2Kingaku35X, Fhyo5_2Kingaku36A, Fhyo5_2Kingaku36AKbn, Fhyo5_2Kingaku36B, Fhyo5_2Kingaku36BKbn, Fhyo5_2Kingaku36C, Fhyo5_2Kingaku36CKbn, Fhyo5_2Kingaku36X, Fhyo5_2Keisanshiki37A, Fhyo5_2Keisanshiki37AKbn, Fhyo5_2Kingaku37A, Fhyo5_2Kingaku37AKbn, Fhyo5_2Keisanshiki37B, Fhyo5_2Keisanshiki37BKbn, Fhyo5_2Kingaku37B, Fhyo5_2Kingaku37BKbn, Fhyo5_2Keisanshiki37C, Fhyo5_2Keisanshiki37CKbn, Fhyo5_2Kingaku37C, Fhyo5_2Kingaku37CKbn, Fhyo5_2Keisanshiki37X, Fhyo5_2Keisanshiki37XKbn, Fhyo5_2Kingaku37X, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_Shz10PerFhyo5_2KaniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_Shz10PerFhyo5_2KaniRow)
            Return rowT_Shz10PerFhyo5_2KaniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_Shz10PerFhyo5_2KaniRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_Shz10PerFhyo5_2KaniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz10PerFhyo5_2KaniDataTable = CType(MyBase.Clone,T_Shz10PerFhyo5_2KaniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz10PerFhyo5_2KaniDataTable()
        End Function
        
    End Class
    
End Class
