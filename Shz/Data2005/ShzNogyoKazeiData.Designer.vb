Option Strict Off
Option Explicit On

Partial Public Class ShzNogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzNogyoKazeiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2KajiA As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2KajiC As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoA As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoB As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoC As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3C As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiMiseiC As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei5A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei6A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei7A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei13A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei13C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei14A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei14C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei15A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei15C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei16A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei16C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei18A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei18C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei19A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei19B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei20A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei20B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei23A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei23B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei26A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei26B As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiName27 As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27C As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiName28 As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28C As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiName29 As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei32A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei33A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei34A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei35A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei36A As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        Public Overloads Function AddT_ShzNogyoKazeiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal NogyoKazei1A As Decimal,  _
                    ByVal NogyoKazei1B As Decimal,  _
                    ByVal NogyoKazei1C As Decimal,  _
                    ByVal NogyoKazei2KajiA As Decimal,  _
                    ByVal NogyoKazei2KajiC As Decimal,  _
                    ByVal NogyoKazei2JigyoA As Decimal,  _
                    ByVal NogyoKazei2JigyoB As Decimal,  _
                    ByVal NogyoKazei2JigyoC As Decimal,  _
                    ByVal NogyoKazei3A As Decimal,  _
                    ByVal NogyoKazei3B As Decimal,  _
                    ByVal NogyoKazei3C As Decimal,  _
                    ByVal NogyoKazeiMiseiC As Decimal,  _
                    ByVal NogyoKazei4A As Decimal,  _
                    ByVal NogyoKazei4B As Decimal,  _
                    ByVal NogyoKazei4C As Decimal,  _
                    ByVal NogyoKazei5A As Decimal,  _
                    ByVal NogyoKazei6A As Decimal,  _
                    ByVal NogyoKazei7A As Decimal,  _
                    ByVal NogyoKazei8A As Decimal,  _
                    ByVal NogyoKazei8B As Decimal,  _
                    ByVal NogyoKazei8C As Decimal,  _
                    ByVal NogyoKazei9A As Decimal,  _
                    ByVal NogyoKazei9B As Decimal,  _
                    ByVal NogyoKazei9C As Decimal,  _
                    ByVal NogyoKazei10A As Decimal,  _
                    ByVal NogyoKazei10B As Decimal,  _
                    ByVal NogyoKazei10C As Decimal,  _
                    ByVal NogyoKazei11A As Decimal,  _
                    ByVal NogyoKazei11B As Decimal,  _
                    ByVal NogyoKazei11C As Decimal,  _
                    ByVal NogyoKazei12A As Decimal,  _
                    ByVal NogyoKazei12B As Decimal,  _
                    ByVal NogyoKazei12C As Decimal,  _
                    ByVal NogyoKazei13A As Decimal,  _
                    ByVal NogyoKazei13C As Decimal,  _
                    ByVal NogyoKazei14A As Decimal,  _
                    ByVal NogyoKazei14C As Decimal,  _
                    ByVal NogyoKazei15A As Decimal,  _
                    ByVal NogyoKazei15C As Decimal,  _
                    ByVal NogyoKazei16A As Decimal,  _
                    ByVal NogyoKazei16C As Decimal,  _
                    ByVal NogyoKazei17A As Decimal,  _
                    ByVal NogyoKazei17B As Decimal,  _
                    ByVal NogyoKazei17C As Decimal,  _
                    ByVal NogyoKazei18A As Decimal,  _
                    ByVal NogyoKazei18C As Decimal,  _
                    ByVal NogyoKazei19A As Decimal,  _
                    ByVal NogyoKazei19B As Decimal,  _
                    ByVal NogyoKazei20A As Decimal,  _
                    ByVal NogyoKazei20B As Decimal,  _
                    ByVal NogyoKazei21A As Decimal,  _
                    ByVal NogyoKazei21B As Decimal,  _
                    ByVal NogyoKazei21C As Decimal,  _
                    ByVal NogyoKazei22A As Decimal,  _
                    ByVal NogyoKazei22B As Decimal,  _
                    ByVal NogyoKazei22C As Decimal,  _
                    ByVal NogyoKazei23A As Decimal,  _
                    ByVal NogyoKazei23B As Decimal,  _
                    ByVal NogyoKazei24A As Decimal,  _
                    ByVal NogyoKazei24B As Decimal,  _
                    ByVal NogyoKazei24C As Decimal,  _
                    ByVal NogyoKazei25A As Decimal,  _
                    ByVal NogyoKazei25B As Decimal,  _
                    ByVal NogyoKazei25C As Decimal,  _
                    ByVal NogyoKazei26A As Decimal,  _
                    ByVal NogyoKazei26B As Decimal,  _
                    ByVal NogyoKazeiName27 As String,  _
                    ByVal NogyoKazei27A As Decimal,  _
                    ByVal NogyoKazei27B As Decimal,  _
                    ByVal NogyoKazei27C As Decimal,  _
                    ByVal NogyoKazeiName28 As String,  _
                    ByVal NogyoKazei28A As Decimal,  _
                    ByVal NogyoKazei28B As Decimal,  _
                    ByVal NogyoKazei28C As Decimal,  _
                    ByVal NogyoKazeiName29 As String,  _
                    ByVal NogyoKazei29A As Decimal,  _
                    ByVal NogyoKazei29B As Decimal,  _
                    ByVal NogyoKazei29C As Decimal,  _
                    ByVal NogyoKazei30A As Decimal,  _
                    ByVal NogyoKazei30B As Decimal,  _
                    ByVal NogyoKazei30C As Decimal,  _
                    ByVal NogyoKazei31A As Decimal,  _
                    ByVal NogyoKazei31B As Decimal,  _
                    ByVal NogyoKazei31C As Decimal,  _
                    ByVal NogyoKazei32A As Decimal,  _
                    ByVal NogyoKazei33A As Decimal,  _
                    ByVal NogyoKazei34A As Decimal,  _
                    ByVal NogyoKazei35A As Decimal,  _
                    ByVal NogyoKazei36A As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzNogyoKazeiRow
            Dim rowT_ShzNogyoKazeiRow As T_ShzNogyoKazeiRow = CType(Me.NewRow,T_ShzNogyoKazeiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, NogyoKazei1A, NogyoKazei1B, NogyoKazei1C, NogyoKazei2KajiA, NogyoKazei2KajiC, NogyoKazei2JigyoA, NogyoKazei2JigyoB, NogyoKazei2JigyoC, NogyoKazei3A, NogyoKazei3B, NogyoKazei3C, NogyoKazeiMiseiC, NogyoKazei4A, NogyoKazei4B, NogyoKazei4C, NogyoKazei5A, NogyoKazei6A, NogyoKazei7A, NogyoKazei8A, NogyoKazei8B, NogyoKazei8C, NogyoKazei9A, NogyoKazei9B, NogyoKazei9C, NogyoKazei10A, NogyoKazei10B, NogyoKazei10C, NogyoKazei11A, NogyoKazei11B, NogyoKazei11C, NogyoKazei12A, NogyoKazei12B, NogyoKazei12C, NogyoKazei13A, NogyoKazei13C, NogyoKazei14A, NogyoKazei14C, NogyoKazei15A, NogyoKazei15C, NogyoKazei16A, NogyoKazei16C, NogyoKazei17A, NogyoKazei17B, NogyoKazei17C, NogyoKazei18A, NogyoKazei18C, NogyoKazei19A, NogyoKazei19B, NogyoKazei20A, NogyoKazei20B, NogyoKazei21A, NogyoKazei21B, NogyoKazei21C, NogyoKazei22A, NogyoKazei22B, NogyoKazei22C, NogyoKazei23A, NogyoKazei23B, NogyoKazei24A, NogyoKazei24B, NogyoKazei24C, NogyoKazei25A, NogyoKazei25B, NogyoKazei25C, NogyoKazei26A, NogyoKazei26B, NogyoKazeiName27, NogyoKazei27A, NogyoKazei27B, NogyoKazei27C, NogyoKazeiName28, NogyoKazei28A, NogyoKazei28B, NogyoKazei28C, NogyoKazeiName29, NogyoKazei29A, NogyoKazei29B, NogyoKazei29C, NogyoKazei30A, NogyoKazei30B, NogyoKazei30C, NogyoKazei31A, NogyoKazei31B, NogyoKazei31C, NogyoKazei32A, NogyoKazei33A, NogyoKazei34A, NogyoKazei35A, NogyoKazei36A, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzNogyoKazeiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzNogyoKazeiRow)
            Return rowT_ShzNogyoKazeiRow
        End Function
        
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzNogyoKazeiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzNogyoKazeiRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzNogyoKazeiDataTable = CType(MyBase.Clone,T_ShzNogyoKazeiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzNogyoKazeiDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnJimushoID = Me.Columns("JimushoID")
            Me.columnNaibuID = Me.Columns("NaibuID")
            Me.columnNogyoKazei1A = Me.Columns("NogyoKazei1A")
            Me.columnNogyoKazei1B = Me.Columns("NogyoKazei1B")
            Me.columnNogyoKazei1C = Me.Columns("NogyoKazei1C")
            Me.columnNogyoKazei2KajiA = Me.Columns("NogyoKazei2KajiA")
            Me.columnNogyoKazei2KajiC = Me.Columns("NogyoKazei2KajiC")
            Me.columnNogyoKazei2JigyoA = Me.Columns("NogyoKazei2JigyoA")
            Me.columnNogyoKazei2JigyoB = Me.Columns("NogyoKazei2JigyoB")
            Me.columnNogyoKazei2JigyoC = Me.Columns("NogyoKazei2JigyoC")
            Me.columnNogyoKazei3A = Me.Columns("NogyoKazei3A")
            Me.columnNogyoKazei3B = Me.Columns("NogyoKazei3B")
            Me.columnNogyoKazei3C = Me.Columns("NogyoKazei3C")
            Me.columnNogyoKazeiMiseiC = Me.Columns("NogyoKazeiMiseiC")
            Me.columnNogyoKazei4A = Me.Columns("NogyoKazei4A")
            Me.columnNogyoKazei4B = Me.Columns("NogyoKazei4B")
            Me.columnNogyoKazei4C = Me.Columns("NogyoKazei4C")
            Me.columnNogyoKazei5A = Me.Columns("NogyoKazei5A")
            Me.columnNogyoKazei6A = Me.Columns("NogyoKazei6A")
            Me.columnNogyoKazei7A = Me.Columns("NogyoKazei7A")
            Me.columnNogyoKazei8A = Me.Columns("NogyoKazei8A")
            Me.columnNogyoKazei8B = Me.Columns("NogyoKazei8B")
            Me.columnNogyoKazei8C = Me.Columns("NogyoKazei8C")
            Me.columnNogyoKazei9A = Me.Columns("NogyoKazei9A")
            Me.columnNogyoKazei9B = Me.Columns("NogyoKazei9B")
            Me.columnNogyoKazei9C = Me.Columns("NogyoKazei9C")
            Me.columnNogyoKazei10A = Me.Columns("NogyoKazei10A")
            Me.columnNogyoKazei10B = Me.Columns("NogyoKazei10B")
            Me.columnNogyoKazei10C = Me.Columns("NogyoKazei10C")
            Me.columnNogyoKazei11A = Me.Columns("NogyoKazei11A")
            Me.columnNogyoKazei11B = Me.Columns("NogyoKazei11B")
            Me.columnNogyoKazei11C = Me.Columns("NogyoKazei11C")
            Me.columnNogyoKazei12A = Me.Columns("NogyoKazei12A")
            Me.columnNogyoKazei12B = Me.Columns("NogyoKazei12B")
            Me.columnNogyoKazei12C = Me.Columns("NogyoKazei12C")
            Me.columnNogyoKazei13A = Me.Columns("NogyoKazei13A")
            Me.columnNogyoKazei13C = Me.Columns("NogyoKazei13C")
            Me.columnNogyoKazei14A = Me.Columns("NogyoKazei14A")
            Me.columnNogyoKazei14C = Me.Columns("NogyoKazei14C")
            Me.columnNogyoKazei15A = Me.Columns("NogyoKazei15A")
            Me.columnNogyoKazei15C = Me.Columns("NogyoKazei15C")
            Me.columnNogyoKazei16A = Me.Columns("NogyoKazei16A")
            Me.columnNogyoKazei16C = Me.Columns("NogyoKazei16C")
            Me.columnNogyoKazei17A = Me.Columns("NogyoKazei17A")
            Me.columnNogyoKazei17B = Me.Columns("NogyoKazei17B")
            Me.columnNogyoKazei17C = Me.Columns("NogyoKazei17C")
            Me.columnNogyoKazei18A = Me.Columns("NogyoKazei18A")
            Me.columnNogyoKazei18C = Me.Columns("NogyoKazei18C")
            Me.columnNogyoKazei19A = Me.Columns("NogyoKazei19A")
            Me.columnNogyoKazei19B = Me.Columns("NogyoKazei19B")
            Me.columnNogyoKazei20A = Me.Columns("NogyoKazei20A")
            Me.columnNogyoKazei20B = Me.Columns("NogyoKazei20B")
            Me.columnNogyoKazei21A = Me.Columns("NogyoKazei21A")
            Me.columnNogyoKazei21B = Me.Columns("NogyoKazei21B")
            Me.columnNogyoKazei21C = Me.Columns("NogyoKazei21C")
            Me.columnNogyoKazei22A = Me.Columns("NogyoKazei22A")
            Me.columnNogyoKazei22B = Me.Columns("NogyoKazei22B")
            Me.columnNogyoKazei22C = Me.Columns("NogyoKazei22C")
            Me.columnNogyoKazei23A = Me.Columns("NogyoKazei23A")
            Me.columnNogyoKazei23B = Me.Columns("NogyoKazei23B")
            Me.columnNogyoKazei24A = Me.Columns("NogyoKazei24A")
            Me.columnNogyoKazei24B = Me.Columns("NogyoKazei24B")
            Me.columnNogyoKazei24C = Me.Columns("NogyoKazei24C")
            Me.columnNogyoKazei25A = Me.Columns("NogyoKazei25A")
            Me.columnNogyoKazei25B = Me.Columns("NogyoKazei25B")
            Me.columnNogyoKazei25C = Me.Columns("NogyoKazei25C")
            Me.columnNogyoKazei26A = Me.Columns("NogyoKazei26A")
            Me.columnNogyoKazei26B = Me.Columns("NogyoKazei26B")
            Me.columnNogyoKazeiName27 = Me.Columns("NogyoKazeiName27")
            Me.columnNogyoKazei27A = Me.Columns("NogyoKazei27A")
            Me.columnNogyoKazei27B = Me.Columns("NogyoKazei27B")
            Me.columnNogyoKazei27C = Me.Columns("NogyoKazei27C")
            Me.columnNogyoKazeiName28 = Me.Columns("NogyoKazeiName28")
            Me.columnNogyoKazei28A = Me.Columns("NogyoKazei28A")
            Me.columnNogyoKazei28B = Me.Columns("NogyoKazei28B")
            Me.columnNogyoKazei28C = Me.Columns("NogyoKazei28C")
            Me.columnNogyoKazeiName29 = Me.Columns("NogyoKazeiName29")
            Me.columnNogyoKazei29A = Me.Columns("NogyoKazei29A")
            Me.columnNogyoKazei29B = Me.Columns("NogyoKazei29B")
            Me.columnNogyoKazei29C = Me.Columns("NogyoKazei29C")
            Me.columnNogyoKazei30A = Me.Columns("NogyoKazei30A")
            Me.columnNogyoKazei30B = Me.Columns("NogyoKazei30B")
            Me.columnNogyoKazei30C = Me.Columns("NogyoKazei30C")
            Me.columnNogyoKazei31A = Me.Columns("NogyoKazei31A")
            Me.columnNogyoKazei31B = Me.Columns("NogyoKazei31B")
            Me.columnNogyoKazei31C = Me.Columns("NogyoKazei31C")
            Me.columnNogyoKazei32A = Me.Columns("NogyoKazei32A")
            Me.columnNogyoKazei33A = Me.Columns("NogyoKazei33A")
            Me.columnNogyoKazei34A = Me.Columns("NogyoKazei34A")
            Me.columnNogyoKazei35A = Me.Columns("NogyoKazei35A")
            Me.columnNogyoKazei36A = Me.Columns("NogyoKazei36A")
            Me.columnRowVersion = Me.Columns("RowVersion")
            Me.columnLastUpdateUserID = Me.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = Me.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
