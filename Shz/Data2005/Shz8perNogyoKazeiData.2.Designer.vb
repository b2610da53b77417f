Option Strict Off
Option Explicit On

Partial Public Class Shz8perNogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perNogyoKazeiDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz8perNogyoKazeiRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiZeiTekiyoKbn As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei1E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2KajiA As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2KajiC As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2KajiD As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2KajiE As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoA As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoB As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoC As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoD As Global.System.Data.DataColumn
        
        Private columnNogyoKazei2JigyoE As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei3E As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiMiseiC As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiMiseiD As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiMiseiE As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei4E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei5A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei6A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei7A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei8E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei9E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei10E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei11E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei12E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei13A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei13C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei13D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei13E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei14A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei14C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei14D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei14E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei15A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei15C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei15D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei15E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei16A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei16C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei16D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei16E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei17E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei18A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei18C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei18D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei18E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei19A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei19B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei20A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei20B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei21E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei22E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei23A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei23B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei24E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei25E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei26A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei26B As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiName27 As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei27E As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiName28 As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28C As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnNogyoKazeiZeiTekiyoKbn = MyBase.Columns("NogyoKazeiZeiTekiyoKbn")
            Me.columnNogyoKazei1A = MyBase.Columns("NogyoKazei1A")
            Me.columnNogyoKazei1B = MyBase.Columns("NogyoKazei1B")
            Me.columnNogyoKazei1C = MyBase.Columns("NogyoKazei1C")
            Me.columnNogyoKazei1D = MyBase.Columns("NogyoKazei1D")
            Me.columnNogyoKazei1E = MyBase.Columns("NogyoKazei1E")
            Me.columnNogyoKazei2KajiA = MyBase.Columns("NogyoKazei2KajiA")
            Me.columnNogyoKazei2KajiC = MyBase.Columns("NogyoKazei2KajiC")
            Me.columnNogyoKazei2KajiD = MyBase.Columns("NogyoKazei2KajiD")
            Me.columnNogyoKazei2KajiE = MyBase.Columns("NogyoKazei2KajiE")
            Me.columnNogyoKazei2JigyoA = MyBase.Columns("NogyoKazei2JigyoA")
            Me.columnNogyoKazei2JigyoB = MyBase.Columns("NogyoKazei2JigyoB")
            Me.columnNogyoKazei2JigyoC = MyBase.Columns("NogyoKazei2JigyoC")
            Me.columnNogyoKazei2JigyoD = MyBase.Columns("NogyoKazei2JigyoD")
            Me.columnNogyoKazei2JigyoE = MyBase.Columns("NogyoKazei2JigyoE")
            Me.columnNogyoKazei3A = MyBase.Columns("NogyoKazei3A")
            Me.columnNogyoKazei3B = MyBase.Columns("NogyoKazei3B")
            Me.columnNogyoKazei3C = MyBase.Columns("NogyoKazei3C")
            Me.columnNogyoKazei3D = MyBase.Columns("NogyoKazei3D")
            Me.columnNogyoKazei3E = MyBase.Columns("NogyoKazei3E")
            Me.columnNogyoKazeiMiseiC = MyBase.Columns("NogyoKazeiMiseiC")
            Me.columnNogyoKazeiMiseiD = MyBase.Columns("NogyoKazeiMiseiD")
            Me.columnNogyoKazeiMiseiE = MyBase.Columns("NogyoKazeiMiseiE")
            Me.columnNogyoKazei4A = MyBase.Columns("NogyoKazei4A")
            Me.columnNogyoKazei4B = MyBase.Columns("NogyoKazei4B")
            Me.columnNogyoKazei4C = MyBase.Columns("NogyoKazei4C")
            Me.columnNogyoKazei4D = MyBase.Columns("NogyoKazei4D")
            Me.columnNogyoKazei4E = MyBase.Columns("NogyoKazei4E")
            Me.columnNogyoKazei5A = MyBase.Columns("NogyoKazei5A")
            Me.columnNogyoKazei6A = MyBase.Columns("NogyoKazei6A")
            Me.columnNogyoKazei7A = MyBase.Columns("NogyoKazei7A")
            Me.columnNogyoKazei8A = MyBase.Columns("NogyoKazei8A")
            Me.columnNogyoKazei8B = MyBase.Columns("NogyoKazei8B")
            Me.columnNogyoKazei8C = MyBase.Columns("NogyoKazei8C")
            Me.columnNogyoKazei8D = MyBase.Columns("NogyoKazei8D")
            Me.columnNogyoKazei8E = MyBase.Columns("NogyoKazei8E")
            Me.columnNogyoKazei9A = MyBase.Columns("NogyoKazei9A")
            Me.columnNogyoKazei9B = MyBase.Columns("NogyoKazei9B")
            Me.columnNogyoKazei9C = MyBase.Columns("NogyoKazei9C")
            Me.columnNogyoKazei9D = MyBase.Columns("NogyoKazei9D")
            Me.columnNogyoKazei9E = MyBase.Columns("NogyoKazei9E")
            Me.columnNogyoKazei10A = MyBase.Columns("NogyoKazei10A")
            Me.columnNogyoKazei10B = MyBase.Columns("NogyoKazei10B")
            Me.columnNogyoKazei10C = MyBase.Columns("NogyoKazei10C")
            Me.columnNogyoKazei10D = MyBase.Columns("NogyoKazei10D")
            Me.columnNogyoKazei10E = MyBase.Columns("NogyoKazei10E")
            Me.columnNogyoKazei11A = MyBase.Columns("NogyoKazei11A")
            Me.columnNogyoKazei11B = MyBase.Columns("NogyoKazei11B")
            Me.columnNogyoKazei11C = MyBase.Columns("NogyoKazei11C")
            Me.columnNogyoKazei11D = MyBase.Columns("NogyoKazei11D")
            Me.columnNogyoKazei11E = MyBase.Columns("NogyoKazei11E")
            Me.columnNogyoKazei12A = MyBase.Columns("NogyoKazei12A")
            Me.columnNogyoKazei12B = MyBase.Columns("NogyoKazei12B")
            Me.columnNogyoKazei12C = MyBase.Columns("NogyoKazei12C")
            Me.columnNogyoKazei12D = MyBase.Columns("NogyoKazei12D")
            Me.columnNogyoKazei12E = MyBase.Columns("NogyoKazei12E")
            Me.columnNogyoKazei13A = MyBase.Columns("NogyoKazei13A")
            Me.columnNogyoKazei13C = MyBase.Columns("NogyoKazei13C")
            Me.columnNogyoKazei13D = MyBase.Columns("NogyoKazei13D")
            Me.columnNogyoKazei13E = MyBase.Columns("NogyoKazei13E")
            Me.columnNogyoKazei14A = MyBase.Columns("NogyoKazei14A")
            Me.columnNogyoKazei14C = MyBase.Columns("NogyoKazei14C")
            Me.columnNogyoKazei14D = MyBase.Columns("NogyoKazei14D")
            Me.columnNogyoKazei14E = MyBase.Columns("NogyoKazei14E")
            Me.columnNogyoKazei15A = MyBase.Columns("NogyoKazei15A")
            Me.columnNogyoKazei15C = MyBase.Columns("NogyoKazei15C")
            Me.columnNogyoKazei15D = MyBase.Columns("NogyoKazei15D")
            Me.columnNogyoKazei15E = MyBase.Columns("NogyoKazei15E")
            Me.columnNogyoKazei16A = MyBase.Columns("NogyoKazei16A")
            Me.columnNogyoKazei16C = MyBase.Columns("NogyoKazei16C")
            Me.columnNogyoKazei16D = MyBase.Columns("NogyoKazei16D")
            Me.columnNogyoKazei16E = MyBase.Columns("NogyoKazei16E")
            Me.columnNogyoKazei17A = MyBase.Columns("NogyoKazei17A")
            Me.columnNogyoKazei17B = MyBase.Columns("NogyoKazei17B")
            Me.columnNogyoKazei17C = MyBase.Columns("NogyoKazei17C")
            Me.columnNogyoKazei17D = MyBase.Columns("NogyoKazei17D")
            Me.columnNogyoKazei17E = MyBase.Columns("NogyoKazei17E")
            Me.columnNogyoKazei18A = MyBase.Columns("NogyoKazei18A")
            Me.columnNogyoKazei18C = MyBase.Columns("NogyoKazei18C")
            Me.columnNogyoKazei18D = MyBase.Columns("NogyoKazei18D")
            Me.columnNogyoKazei18E = MyBase.Columns("NogyoKazei18E")
            Me.columnNogyoKazei19A = MyBase.Columns("NogyoKazei19A")
            Me.columnNogyoKazei19B = MyBase.Columns("NogyoKazei19B")
            Me.columnNogyoKazei20A = MyBase.Columns("NogyoKazei20A")
            Me.columnNogyoKazei20B = MyBase.Columns("NogyoKazei20B")
            Me.columnNogyoKazei21A = MyBase.Columns("NogyoKazei21A")
            Me.columnNogyoKazei21B = MyBase.Columns("NogyoKazei21B")
            Me.columnNogyoKazei21C = MyBase.Columns("NogyoKazei21C")
            Me.columnNogyoKazei21D = MyBase.Columns("NogyoKazei21D")
            Me.columnNogyoKazei21E = MyBase.Columns("NogyoKazei21E")
            Me.columnNogyoKazei22A = MyBase.Columns("NogyoKazei22A")
            Me.columnNogyoKazei22B = MyBase.Columns("NogyoKazei22B")
            Me.columnNogyoKazei22C = MyBase.Columns("NogyoKazei22C")
            Me.columnNogyoKazei22D = MyBase.Columns("NogyoKazei22D")
            Me.columnNogyoKazei22E = MyBase.Columns("NogyoKazei22E")
            Me.columnNogyoKazei23A = MyBase.Columns("NogyoKazei23A")
            Me.columnNogyoKazei23B = MyBase.Columns("NogyoKazei23B")
            Me.columnNogyoKazei24A = MyBase.Columns("NogyoKazei24A")
            Me.columnNogyoKazei24B = MyBase.Columns("NogyoKazei24B")
            Me.columnNogyoKazei24C = MyBase.Columns("NogyoKazei24C")
            Me.columnNogyoKazei24D = MyBase.Columns("NogyoKazei24D")
            Me.columnNogyoKazei24E = MyBase.Columns("NogyoKazei24E")
            Me.columnNogyoKazei25A = MyBase.Columns("NogyoKazei25A")
            Me.columnNogyoKazei25B = MyBase.Columns("NogyoKazei25B")
            Me.columnNogyoKazei25C = MyBase.Columns("NogyoKazei25C")
            Me.columnNogyoKazei25D = MyBase.Columns("NogyoKazei25D")
            Me.columnNogyoKazei25E = MyBase.Columns("NogyoKazei25E")
            Me.columnNogyoKazei26A = MyBase.Columns("NogyoKazei26A")
            Me.columnNogyoKazei26B = MyBase.Columns("NogyoKazei26B")
            Me.columnNogyoKazeiName27 = MyBase.Columns("NogyoKazeiName27")
            Me.columnNogyoKazei27A = MyBase.Columns("NogyoKazei27A")
            Me.columnNogyoKazei27B = MyBase.Columns("NogyoKazei27B")
            Me.columnNogyoKazei27C = MyBase.Columns("NogyoKazei27C")
            Me.columnNogyoKazei27D = MyBase.Columns("NogyoKazei27D")
            Me.columnNogyoKazei27E = MyBase.Columns("NogyoKazei27E")
            Me.columnNogyoKazeiName28 = MyBase.Columns("NogyoKazeiName28")
            Me.columnNogyoKazei28A = MyBase.Columns("NogyoKazei28A")
            Me.columnNogyoKazei28B = MyBase.Columns("NogyoKazei28B")
            Me.columnNogyoKazei28C = MyBase.Columns("NogyoKazei28C")
            Me.columnNogyoKazei28D = MyBase.Columns("NogyoKazei28D")
            Me.columnNogyoKazei28E = MyBase.Columns("NogyoKazei28E")
            Me.columnNogyoKazeiName29 = MyBase.Columns("NogyoKazeiName29")
            Me.columnNogyoKazei29A = MyBase.Columns("NogyoKazei29A")
            Me.columnNogyoKazei29B = MyBase.Columns("NogyoKazei29B")
            Me.columnNogyoKazei29C = MyBase.Columns("NogyoKazei29C")
            Me.columnNogyoKazei29D = MyBase.Columns("NogyoKazei29D")
            Me.columnNogyoKazei29E = MyBase.Columns("NogyoKazei29E")
            Me.columnNogyoKazei30A = MyBase.Columns("NogyoKazei30A")
            Me.columnNogyoKazei30B = MyBase.Columns("NogyoKazei30B")
            Me.columnNogyoKazei30C = MyBase.Columns("NogyoKazei30C")
            Me.columnNogyoKazei30D = MyBase.Columns("NogyoKazei30D")
            Me.columnNogyoKazei30E = MyBase.Columns("NogyoKazei30E")
            Me.columnNogyoKazei31A = MyBase.Columns("NogyoKazei31A")
            Me.columnNogyoKazei31B = MyBase.Columns("NogyoKazei31B")
            Me.columnNogyoKazei31C = MyBase.Columns("NogyoKazei31C")
            Me.columnNogyoKazei31D = MyBase.Columns("NogyoKazei31D")
            Me.columnNogyoKazei31E = MyBase.Columns("NogyoKazei31E")
            Me.columnNogyoKazei32A = MyBase.Columns("NogyoKazei32A")
            Me.columnNogyoKazei33A = MyBase.Columns("NogyoKazei33A")
            Me.columnNogyoKazei34A = MyBase.Columns("NogyoKazei34A")
            Me.columnNogyoKazei35A = MyBase.Columns("NogyoKazei35A")
            Me.columnNogyoKazei36A = MyBase.Columns("NogyoKazei36A")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
