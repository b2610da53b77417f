Option Strict Off
Option Explicit On

Partial Public Class Shz8perFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perFhyo5_2KaniDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property Fhyo5_2Kingaku11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku11DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku11DWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11DWariai
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku11DWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11DWariaiKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku12A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku12B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku12C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku12DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku12D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku13A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku13AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku13AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku13B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku13BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku13BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku13C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku13CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku13CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku13DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku13D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku14AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku14BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku14CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku14DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku15AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku15BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku15CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku15DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku16AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku16AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku16BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku16BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku16CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku16CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku16DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku17AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku17AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku17BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku17BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku17CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku17CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku17DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku18AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku18AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku18BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku18BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku18CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku18CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku18DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku19AMinashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19AMinashi
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku19AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku19AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku19BMinashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19BMinashi
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku19BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku19BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku19CMinashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19CMinashi
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku19CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku19CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku19DMinashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19DMinashi
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku19DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku20AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku20AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku20BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku20BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku20CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku20CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku20DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku21AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku21AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku21BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku21BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku21CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku21CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku21DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku22AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku22AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku22BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku22BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku22CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku22CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku22DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku23AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku23AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku23BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku23BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku23CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku23CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku23DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku24AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku24AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku24BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku24BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku24CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku24CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku24DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku25AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku25AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku25BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku25BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku25CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku25CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku25DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku26AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku26AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku26BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku26BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku26CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku26CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku26DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku27AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku27AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku27BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku27BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku27CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku27CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku27DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku28AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku28AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku28BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku28BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku28CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku28CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku28DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku29AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku29AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku29BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku29BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku29CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku29CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku29DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Keisanshiki30AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki30A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Keisanshiki30AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki30AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku30AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30A
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku30AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30AKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Keisanshiki30BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki30B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Keisanshiki30BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki30BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku30BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30B
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku30BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30BKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Keisanshiki30CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki30C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Keisanshiki30CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki30CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku30CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30C
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku30CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30CKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Keisanshiki30DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki30D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Keisanshiki30DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki30DKbn
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku30DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30D
            End Get
        End Property
        
        Friend ReadOnly Property Fhyo5_2Kingaku30DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30DKbn
            End Get
        End Property
        
        Friend ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        Friend ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        Friend ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As T_Shz8perFhyo5_2KaniRow
            Get
                Return CType(Me.Rows(index),T_Shz8perFhyo5_2KaniRow)
            End Get
        End Property
        
        Public Event T_Shz8perFhyo5_2KaniRowChanged As T_Shz8perFhyo5_2KaniRowChangeEventHandler
        
        Public Event T_Shz8perFhyo5_2KaniRowChanging As T_Shz8perFhyo5_2KaniRowChangeEventHandler
        
        Public Event T_Shz8perFhyo5_2KaniRowDeleted As T_Shz8perFhyo5_2KaniRowChangeEventHandler
        
        Public Event T_Shz8perFhyo5_2KaniRowDeleting As T_Shz8perFhyo5_2KaniRowChangeEventHandler
        
        Public Overloads Sub AddT_Shz8perFhyo5_2KaniRow(ByVal row As T_Shz8perFhyo5_2KaniRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
