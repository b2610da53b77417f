Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo5_1KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo5_1KaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerFhyo5_1KaniRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddT_Shz10PerFhyo5_1KaniRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal Fhyo5_1Kingaku1X As Decimal,  _
                    ByVal Fhyo5_1Kingaku1D As Decimal,  _
                    ByVal Fhyo5_1Kingaku1DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku1E As Decimal,  _
                    ByVal Fhyo5_1Kingaku1EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku1F As Decimal,  _
                    ByVal Fhyo5_1Kingaku2X As Decimal,  _
                    ByVal Fhyo5_1Kingaku2D As Decimal,  _
                    ByVal Fhyo5_1Kingaku2E As Decimal,  _
                    ByVal Fhyo5_1Kingaku2F As Decimal,  _
                    ByVal Fhyo5_1Kingaku3X As Decimal,  _
                    ByVal Fhyo5_1Kingaku3D As Decimal,  _
                    ByVal Fhyo5_1Kingaku3E As Decimal,  _
                    ByVal Fhyo5_1Kingaku3F As Decimal,  _
                    ByVal Fhyo5_1Kingaku4X As Decimal,  _
                    ByVal Fhyo5_1Kingaku4D As Decimal,  _
                    ByVal Fhyo5_1Kingaku4E As Decimal,  _
                    ByVal Fhyo5_1Kingaku4F As Decimal,  _
                    ByVal Fhyo5_1Kingaku5X As Decimal,  _
                    ByVal Fhyo5_1Kingaku5D As Decimal,  _
                    ByVal Fhyo5_1Kingaku5E As Decimal,  _
                    ByVal Fhyo5_1Kingaku5F As Decimal,  _
                    ByVal Fhyo5_1Kingaku6X As Decimal,  _
                    ByVal Fhyo5_1Kingaku6D As Decimal,  _
                    ByVal Fhyo5_1Kingaku6DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku6E As Decimal,  _
                    ByVal Fhyo5_1Kingaku6EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku6F As Decimal,  _
                    ByVal Fhyo5_1Kingaku7X As Decimal,  _
                    ByVal Fhyo5_1Kingaku7D As Decimal,  _
                    ByVal Fhyo5_1Kingaku7E As Decimal,  _
                    ByVal Fhyo5_1Kingaku7F As Decimal,  _
                    ByVal Fhyo5_1Kingaku7FWariai As Decimal,  _
                    ByVal Fhyo5_1Kingaku7FWariaiKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku8X As Decimal,  _
                    ByVal Fhyo5_1Kingaku8D As Decimal,  _
                    ByVal Fhyo5_1Kingaku8E As Decimal,  _
                    ByVal Fhyo5_1Kingaku8F As Decimal,  _
                    ByVal Fhyo5_1Kingaku8FWariai As Decimal,  _
                    ByVal Fhyo5_1Kingaku8FWariaiKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku9X As Decimal,  _
                    ByVal Fhyo5_1Kingaku9D As Decimal,  _
                    ByVal Fhyo5_1Kingaku9E As Decimal,  _
                    ByVal Fhyo5_1Kingaku9F As Decimal,  _
                    ByVal Fhyo5_1Kingaku9FWariai As Decimal,  _
                    ByVal Fhyo5_1Kingaku9FWariaiKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku10X As Decimal,  _
                    ByVal Fhyo5_1Kingaku10D As Decimal,  _
                    ByVal Fhyo5_1Kingaku10E As Decimal,  _
                    ByVal Fhyo5_1Kingaku10F As Decimal,  _
                    ByVal Fhyo5_1Kingaku10FWariai As Decimal,  _
                    ByVal Fhyo5_1Kingaku10FWariaiKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku11X As Decimal,  _
                    ByVal Fhyo5_1Kingaku11D As Decimal,  _
                    ByVal Fhyo5_1Kingaku11E As Decimal,  _
                    ByVal Fhyo5_1Kingaku11F As Decimal,  _
                    ByVal Fhyo5_1Kingaku11FWariai As Decimal,  _
                    ByVal Fhyo5_1Kingaku11FWariaiKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku12X As Decimal,  _
                    ByVal Fhyo5_1Kingaku12D As Decimal,  _
                    ByVal Fhyo5_1Kingaku12E As Decimal,  _
                    ByVal Fhyo5_1Kingaku12F As Decimal,  _
                    ByVal Fhyo5_1Kingaku12FWariai As Decimal,  _
                    ByVal Fhyo5_1Kingaku12FWariaiKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku13X As Decimal,  _
                    ByVal Fhyo5_1Kingaku13D As Decimal,  _
                    ByVal Fhyo5_1Kingaku13E As Decimal,  _
                    ByVal Fhyo5_1Kingaku13F As Decimal,  _
                    ByVal Fhyo5_1Kingaku14X As Decimal,  _
                    ByVal Fhyo5_1Kingaku14D As Decimal,  _
                    ByVal Fhyo5_1Kingaku14DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku14E As Decimal,  _
                    ByVal Fhyo5_1Kingaku14EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku14F As Decimal,  _
                    ByVal Fhyo5_1Kingaku15X As Decimal,  _
                    ByVal Fhyo5_1Kingaku15D As Decimal,  _
                    ByVal Fhyo5_1Kingaku15DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku15E As Decimal,  _
                    ByVal Fhyo5_1Kingaku15EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku15F As Decimal,  _
                    ByVal Fhyo5_1Kingaku16X As Decimal,  _
                    ByVal Fhyo5_1Kingaku16D As Decimal,  _
                    ByVal Fhyo5_1Kingaku16DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku16E As Decimal,  _
                    ByVal Fhyo5_1Kingaku16EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku16F As Decimal,  _
                    ByVal Fhyo5_1Kingaku17X As Decimal,  _
                    ByVal Fhyo5_1Kingaku17D As Decimal,  _
                    ByVal Fhyo5_1Kingaku17DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku17E As Decimal,  _
                    ByVal Fhyo5_1Kingaku17EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku17F As Decimal,  _
                    ByVal Fhyo5_1Kingaku18X As Decimal,  _
                    ByVal Fhyo5_1Kingaku18D As Decimal,  _
                    ByVal Fhyo5_1Kingaku18DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku18E As Decimal,  _
                    ByVal Fhyo5_1Kingaku18EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku18F As Decimal,  _
                    ByVal Fhyo5_1Kingaku19X As Decimal,  _
                    ByVal Fhyo5_1Kingaku19D As Decimal,  _
                    ByVal Fhyo5_1Kingaku19DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku19E As Decimal,  _
                    ByVal Fhyo5_1Kingaku19EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku19F As Decimal,  _
                    ByVal Fhyo5_1Kingaku20X As Decimal,  _
                    ByVal Fhyo5_1Kingaku20D As Decimal,  _
                    ByVal Fhyo5_1Kingaku20DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku20E As Decimal,  _
                    ByVal Fhyo5_1Kingaku20EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku20F As Decimal,  _
                    ByVal Fhyo5_1Kingaku21XMinashi As String,  _
                    ByVal Fhyo5_1Kingaku21X As Decimal,  _
                    ByVal Fhyo5_1Kingaku21DMinashi As String,  _
                    ByVal Fhyo5_1Kingaku21D As Decimal,  _
                    ByVal Fhyo5_1Kingaku21DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku21EMinashi As String,  _
                    ByVal Fhyo5_1Kingaku21E As Decimal,  _
                    ByVal Fhyo5_1Kingaku21EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku21FMinashi As String,  _
                    ByVal Fhyo5_1Kingaku21F As Decimal,  _
                    ByVal Fhyo5_1Kingaku22X As Decimal,  _
                    ByVal Fhyo5_1Kingaku22D As Decimal,  _
                    ByVal Fhyo5_1Kingaku22DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku22E As Decimal,  _
                    ByVal Fhyo5_1Kingaku22EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku22F As Decimal,  _
                    ByVal Fhyo5_1Kingaku23X As Decimal,  _
                    ByVal Fhyo5_1Kingaku23D As Decimal,  _
                    ByVal Fhyo5_1Kingaku23DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku23E As Decimal,  _
                    ByVal Fhyo5_1Kingaku23EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku23F As Decimal,  _
                    ByVal Fhyo5_1Kingaku24X As Decimal,  _
                    ByVal Fhyo5_1Kingaku24D As Decimal,  _
                    ByVal Fhyo5_1Kingaku24DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku24E As Decimal,  _
                    ByVal Fhyo5_1Kingaku24EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku24F As Decimal,  _
                    ByVal Fhyo5_1Kingaku25X As Decimal,  _
                    ByVal Fhyo5_1Kingaku25D As Decimal,  _
                    ByVal Fhyo5_1Kingaku25DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku25E As Decimal,  _
                    ByVal Fhyo5_1Kingaku25EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku25F As Decimal,  _
                    ByVal Fhyo5_1Kingaku26X As Decimal,  _
                    ByVal Fhyo5_1Kingaku26D As Decimal,  _
                    ByVal Fhyo5_1Kingaku26DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku26E As Decimal,  _
                    ByVal Fhyo5_1Kingaku26EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku26F As Decimal,  _
                    ByVal Fhyo5_1Kingaku27X As Decimal,  _
                    ByVal Fhyo5_1Kingaku27D As Decimal,  _
                    ByVal Fhyo5_1Kingaku27DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku27E As Decimal,  _
                    ByVal Fhyo5_1Kingaku27EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku27F As Decimal,  _
                    ByVal Fhyo5_1Kingaku28X As Decimal,  _
                    ByVal Fhyo5_1Kingaku28D As Decimal,  _
                    ByVal Fhyo5_1Kingaku28DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku28E As Decimal,  _
                    ByVal Fhyo5_1Kingaku28EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku28F As Decimal,  _
                    ByVal Fhyo5_1Kingaku29X As Decimal,  _
                    ByVal Fhyo5_1Kingaku29D As Decimal,  _
                    ByVal Fhyo5_1Kingaku29DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku29E As Decimal,  _
                    ByVal Fhyo5_1Kingaku29EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku29F As Decimal,  _
                    ByVal Fhyo5_1Kingaku30X As Decimal,  _
                    ByVal Fhyo5_1Kingaku30D As Decimal,  _
                    ByVal Fhyo5_1Kingaku30DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku30E As Decimal,  _
                    ByVal Fhyo5_1Kingaku30EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku30F As Decimal,  _
                    ByVal Fhyo5_1Kingaku31X As Decimal,  _
                    ByVal Fhyo5_1Kingaku31D As Decimal,  _
                    ByVal Fhyo5_1Kingaku31DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku31E As Decimal,  _
                    ByVal Fhyo5_1Kingaku31EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku31F As Decimal,  _
                    ByVal Fhyo5_1Kingaku32X As Decimal,  _
                    ByVal Fhyo5_1Kingaku32D As Decimal,  _
                    ByVal Fhyo5_1Kingaku32DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku32E As Decimal,  _
                    ByVal Fhyo5_1Kingaku32EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku32F As Decimal,  _
                    ByVal Fhyo5_1Kingaku33X As Decimal,  _
                    ByVal Fhyo5_1Kingaku33D As Decimal,  _
                    ByVal Fhyo5_1Kingaku33DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku33E As Decimal,  _
                    ByVal Fhyo5_1Kingaku33EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku33F As Decimal,  _
                    ByVal Fhyo5_1Kingaku34X As Decimal,  _
                    ByVal Fhyo5_1Kingaku34D As Decimal,  _
                    ByVal Fhyo5_1Kingaku34DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku34E As Decimal,  _
                    ByVal Fhyo5_1Kingaku34EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku34F As Decimal,  _
                    ByVal Fhyo5_1Kingaku35X As Decimal,  _
                    ByVal Fhyo5_1Kingaku35D As Decimal,  _
                    ByVal Fhyo5_1Kingaku35DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku35E As Decimal,  _
                    ByVal Fhyo5_1Kingaku35EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku35F As Decimal,  _
                    ByVal Fhyo5_1Kingaku36X As Decimal,  _
                    ByVal Fhyo5_1Kingaku36D As Decimal,  _
                    ByVal Fhyo5_1Kingaku36DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku36E As Decimal,  _
                    ByVal Fhyo5_1Kingaku36EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku36F As Decimal,  _
                    ByVal Fhyo5_1Keisanshiki37X As String,  _
                    ByVal Fhyo5_1Keisanshiki37XKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku37X As Decimal,  _
                    ByVal Fhyo5_1Keisanshiki37D As String,  _
                    ByVal Fhyo5_1Keisanshiki37DKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku37D As Decimal,  _
                    ByVal Fhyo5_1Kingaku37DKbn As Boolean,  _
                    ByVal Fhyo5_1Keisanshiki37E As String,  _
                    ByVal Fhyo5_1Keisanshiki37EKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku37E As Decimal,  _
                    ByVal Fhyo5_1Kingaku37EKbn As Boolean,  _
                    ByVal Fhyo5_1Keisanshiki37F As String,  _
                    ByVal Fhyo5_1Keisanshiki37FKbn As Boolean,  _
                    ByVal Fhyo5_1Kingaku37F As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_Shz10PerFhyo5_1KaniRow
            Dim rowT_Shz10PerFhyo5_1KaniRow As T_Shz10PerFhyo5_1KaniRow = CType(Me.NewRow,T_Shz10PerFhyo5_1KaniRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo5_1Kingaku1X, Fhyo5_1Kingaku1D, Fhyo5_1Kingaku1DKbn, Fhyo5_1Kingaku1E, Fhyo5_1Kingaku1EKbn, Fhyo5_1Kingaku1F, Fhyo5_1Kingaku2X, Fhyo5_1Kingaku2D, Fhyo5_1Kingaku2E, Fhyo5_1Kingaku2F, Fhyo5_1Kingaku3X, Fhyo5_1Kingaku3D, Fhyo5_1Kingaku3E, Fhyo5_1Kingaku3F, Fhyo5_1Kingaku4X, Fhyo5_1Kingaku4D, Fhyo5_1Kingaku4E, Fhyo5_1Kingaku4F, Fhyo5_1Kingaku5X, Fhyo5_1Kingaku5D, Fhyo5_1Kingaku5E, Fhyo5_1Kingaku5F, Fhyo5_1Kingaku6X, Fhyo5_1Kingaku6D, Fhyo5_1Kingaku6DKbn, Fhyo5_1Kingaku6E, Fhyo5_1Kingaku6EKbn, Fhyo5_1Kingaku6F, Fhyo5_1Kingaku7X, Fhyo5_1Kingaku7D, Fhyo5_1Kingaku7E, Fhyo5_1Kingaku7F, Fhyo5_1Kingaku7FWariai, Fhyo5_1Kingaku7FWariaiKbn, Fhyo5_1Kingaku8X, Fhyo5_1Kingaku8D, Fhyo5_1Kingaku8E, Fhyo5_1Kingaku8F, Fhyo5_1Kingaku8FWariai, Fhyo5_1Kingaku8FWariaiKbn, Fhyo5_1Kingaku9X, Fhyo5_1Kingaku9D, Fhyo5_1Kingaku9E, Fhyo5_1Kingaku9F, Fhyo5_1Kingaku9FWariai, Fhyo5_1Kingaku9FWariaiKbn, Fhyo5_1Kingaku10X, Fhyo5_1Kingaku10D, Fhyo5_1Kingaku10E, Fhyo5_1Kingaku10F, Fhyo5_1Kingaku10FWariai, Fhyo5_1Kingaku10FWariaiKbn, Fhyo5_1Kingaku11X, Fhyo5_1Kingaku11D, Fhyo5_1Kingaku11E, Fhyo5_1Kingaku11F, Fhyo5_1Kingaku11FWariai, Fhyo5_1Kingaku11FWariaiKbn, Fhyo5_1Kingaku12X, Fhyo5_1Kingaku12D, Fhyo5_1Kingaku12E, Fhyo5_1Kingaku12F, Fhyo5_1Kingaku12FWariai, Fhyo5_1Kingaku12FWariaiKbn, Fhyo5_1Kingaku13X, Fhyo5_1Kingaku13D, Fhyo5_1Kingaku13E, Fhyo5_1Kingaku13F, Fhyo5_1Kingaku14X, Fhyo5_1Kingaku14D, Fhyo5_1Kingaku14DKbn, Fhyo5_1Kingaku14E, Fhyo5_1Kingaku14EKbn, Fhyo5_1Kingaku14F, Fhyo5_1Kingaku15X, Fhyo5_1Kingaku15D, Fhyo5_1Kingaku15DKbn, Fhyo5_1Kingaku15E, Fhyo5_1Kingaku15EKbn, Fhyo5_1Kingaku15F, Fhyo5_1Kingaku16X, Fhyo5_1Kingaku16D, Fhyo5_1Kingaku16DKbn, Fhyo5_1Kingaku16E, Fhyo5_1Kingaku16EKbn, Fhyo5_1Kingaku16F, Fhyo5_1Kingaku17X, Fhyo5_1Kingaku17D, Fhyo5_1Kingaku17DKbn, Fhyo5_1Kingaku17E, Fhyo5_1Kingaku17EKbn, Fhyo5_1Kingaku17F, Fhyo5_1Kingaku18X, Fhyo5_1Kingaku18D, Fhyo5_1Kingaku18DKbn, Fhyo5_1Kingaku18E, Fhyo5_1Kingaku18EKbn, Fhyo5_1Kingaku18F, Fhyo5_1Kingaku19X, Fhyo5_1Kingaku19D, Fhyo5_1Kingaku19DKbn, Fhyo5_1Kingaku19E, Fhyo5_1Kingaku19EKbn, Fhyo5_1Kingaku19F, Fhyo5_1Kingaku20X, Fhyo5_1Kingaku20D, Fhyo5_1Kingaku20DKbn, Fhyo5_1Kingaku20E, Fhyo5_1Kingaku20EKbn, Fhyo5_1Kingaku20F, Fhyo5_1Kingaku21XMinashi, Fhyo5_1Kingaku21X, Fhyo5_1Kingaku21DMinashi, Fhyo5_1Kingaku21D, Fhyo5_1Kingaku21DKbn, Fhyo5_1Kingaku21EMinashi, Fhyo5_1Kingaku21E, Fhyo5_1Kingaku21EKbn, Fhyo5_1Kingaku21FMinashi, Fhyo5_1Kingaku21F, Fhyo5_1Kingaku22X, Fhyo5_1Kingaku22D, Fhyo5_1Kingaku22DKbn, Fhyo5_1Kingaku22E, Fhyo5_1Kingaku22EKbn, Fhyo5_1Kingaku22F, Fhyo5_1Kingaku23X, Fhyo5_1Kingaku23D, Fhyo5_1Kingaku23DKbn, Fhyo5_1Kingaku23E, Fhyo5_1Kingaku23EKbn, Fhyo5_1Kingaku23F, Fhyo5_1Kingaku24X, Fhyo5_1Kingaku24D, Fhyo5_1Kingaku24DKbn, Fhyo5_1Kingaku24E, Fhyo5_1Kingaku24EKbn, Fhyo5_1Kingaku24F, Fhyo5_1Kingaku25X, Fhyo5_1Kingaku25D, Fhyo5_1Kingaku25DKbn, Fhyo5_1Kingaku25E, Fhyo5_1Kingaku25EKbn, Fhyo5_1Kingaku25F, Fhyo5_1Kingaku26X, Fhyo5_1Kingaku26D, Fhyo5_1Kingaku26DKbn, Fhyo5_1Kingaku26E, Fhyo5_1Kingaku26EKbn, Fhyo5_1Kingaku26F, Fhyo5_1Kingaku27X, Fhyo5_1Kingaku27D, Fhyo5_1Kingaku27DKbn, Fhyo5_1Kingaku27E, Fhyo5_1Kingaku27EKbn, Fhyo5_1Kingaku27F, Fhyo5_1Kingaku28X, Fhyo5_1Kingaku28D, Fhyo5_1Kingaku28DKbn, Fhyo5_1Kingaku28E, Fhyo5_1Kingaku28EKbn, Fhyo5_1Kingaku28F, Fhyo5_1Kingaku29X, Fhyo5_1Kingaku29D, Fhyo5_1Kingaku29DKbn, Fhyo5_1Kingaku29E, Fhyo5_1Kingaku29EKbn, Fhyo5_1Kingaku29F, Fhyo5_1Kingaku30X, Fhyo5_1Kingaku30D, Fhyo5_1Kingaku30DKbn, Fhyo5_1Kingaku30E, Fhyo5_1Kingaku30EKbn, Fhyo5_1Kingaku30F, Fhyo5_1Kingaku31X, Fhyo5_1Kingaku31D, Fhyo5_1Kingaku31DKbn, Fhyo5_1Kingaku31E, Fhyo5_1Kingaku31EKbn, Fhyo5_1Kingaku31F, Fhyo5_1Kingaku32X, Fhyo5_1Kingaku32D, Fhyo5_1Kingaku32DKbn, Fhyo5_1Kingaku32E, Fhyo5_1Kingaku32EKbn, Fhyo5_1Kingaku32F, Fhyo5_1Kingaku33X, Fhyo5_1Kingaku33D, Fhyo5_1Kingaku33DKbn, Fhyo5_1Kingaku33E, Fhyo5_1Kingaku33EKbn, Fhyo5_1Kingaku33F, Fhyo5_1Kingaku34X, Fhyo5_1Kingaku34D, Fhyo5_1Kingaku34DKbn, Fhyo5_1Kingaku34E, Fhyo5_1Kingaku34EKbn, Fhyo5_1Kingaku34F, Fhyo5_1Kingaku35X, Fhyo5_1Kingaku35D, Fhyo5_1Kingaku35DKbn, Fhyo5_1Kingaku35E, Fhyo5_1Kingaku35EKbn, Fhyo5_1Kingaku35F, Fhyo5_1Kingaku36X, Fhyo5_1Kingaku36D, Fhyo5_1Kingaku36DKbn, Fhyo5_1Kingaku36E, Fhyo5_1Kingaku36EKbn, Fhyo5_1Kingaku36F, Fhyo5_1Keisanshiki37X, Fhyo5_1Keisanshiki37XKbn, Fhyo5_1Kingaku37X, Fhyo5_1Keisanshiki37D, Fhyo5_1Keisanshiki37DKbn, Fhyo5_1Kingaku37D, Fhyo5_1Kingaku37DKbn, Fhyo5_1Keisanshiki37E, Fhyo5_1Keisanshiki37EKbn, Fhyo5_1Kingaku37E, Fhyo5_1Kingaku37EKbn, Fhyo5_1Keisanshiki37F, Fhyo5_1Keisanshiki37FKbn, Fhyo5_1Kingaku37F, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_Shz10PerFhyo5_1KaniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_Shz10PerFhyo5_1KaniRow)
            Return rowT_Shz10PerFhyo5_1KaniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_Shz10PerFhyo5_1KaniRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_Shz10PerFhyo5_1KaniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz10PerFhyo5_1KaniDataTable = CType(MyBase.Clone,T_Shz10PerFhyo5_1KaniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz10PerFhyo5_1KaniDataTable()
        End Function
        
    End Class
    
End Class
