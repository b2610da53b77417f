Option Strict Off
Option Explicit On

Partial Public Class Shz10PerKazeiNogyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiNogyoDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz10PerKazeiNogyoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddT_Shz10PerKazeiNogyoRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal NogyoKazei1A As Decimal,  _
                    ByVal NogyoKazei1B As Decimal,  _
                    ByVal NogyoKazei1C As Decimal,  _
                    ByVal NogyoKazei1D As Decimal,  _
                    ByVal NogyoKazei1E As Decimal,  _
                    ByVal NogyoKazei1F As Decimal,  _
                    ByVal NogyoKazei2KajiA As Decimal,  _
                    ByVal NogyoKazei2KajiC As Decimal,  _
                    ByVal NogyoKazei2KajiD As Decimal,  _
                    ByVal NogyoKazei2KajiE As Decimal,  _
                    ByVal NogyoKazei2KajiF As Decimal,  _
                    ByVal NogyoKazei2JigyoA As Decimal,  _
                    ByVal NogyoKazei2JigyoB As Decimal,  _
                    ByVal NogyoKazei2JigyoC As Decimal,  _
                    ByVal NogyoKazei2JigyoD As Decimal,  _
                    ByVal NogyoKazei2JigyoE As Decimal,  _
                    ByVal NogyoKazei2JigyoF As Decimal,  _
                    ByVal NogyoKazei3A As Decimal,  _
                    ByVal NogyoKazei3B As Decimal,  _
                    ByVal NogyoKazei3C As Decimal,  _
                    ByVal NogyoKazei3D As Decimal,  _
                    ByVal NogyoKazei3E As Decimal,  _
                    ByVal NogyoKazei3F As Decimal,  _
                    ByVal NogyoKazeiMiseiC As Decimal,  _
                    ByVal NogyoKazeiMiseiD As Decimal,  _
                    ByVal NogyoKazeiMiseiE As Decimal,  _
                    ByVal NogyoKazeiMiseiF As Decimal,  _
                    ByVal NogyoKazei4A As Decimal,  _
                    ByVal NogyoKazei4B As Decimal,  _
                    ByVal NogyoKazei4C As Decimal,  _
                    ByVal NogyoKazei4D As Decimal,  _
                    ByVal NogyoKazei4E As Decimal,  _
                    ByVal NogyoKazei4F As Decimal,  _
                    ByVal NogyoKazei5A As Decimal,  _
                    ByVal NogyoKazei6A As Decimal,  _
                    ByVal NogyoKazei7A As Decimal,  _
                    ByVal NogyoKazei8A As Decimal,  _
                    ByVal NogyoKazei8B As Decimal,  _
                    ByVal NogyoKazei8C As Decimal,  _
                    ByVal NogyoKazei8D As Decimal,  _
                    ByVal NogyoKazei8E As Decimal,  _
                    ByVal NogyoKazei8F As Decimal,  _
                    ByVal NogyoKazei9A As Decimal,  _
                    ByVal NogyoKazei9B As Decimal,  _
                    ByVal NogyoKazei9C As Decimal,  _
                    ByVal NogyoKazei9D As Decimal,  _
                    ByVal NogyoKazei9E As Decimal,  _
                    ByVal NogyoKazei9F As Decimal,  _
                    ByVal NogyoKazei10A As Decimal,  _
                    ByVal NogyoKazei10B As Decimal,  _
                    ByVal NogyoKazei10C As Decimal,  _
                    ByVal NogyoKazei10D As Decimal,  _
                    ByVal NogyoKazei10E As Decimal,  _
                    ByVal NogyoKazei10F As Decimal,  _
                    ByVal NogyoKazei11A As Decimal,  _
                    ByVal NogyoKazei11B As Decimal,  _
                    ByVal NogyoKazei11C As Decimal,  _
                    ByVal NogyoKazei11D As Decimal,  _
                    ByVal NogyoKazei11E As Decimal,  _
                    ByVal NogyoKazei11F As Decimal,  _
                    ByVal NogyoKazei12A As Decimal,  _
                    ByVal NogyoKazei12B As Decimal,  _
                    ByVal NogyoKazei12C As Decimal,  _
                    ByVal NogyoKazei12D As Decimal,  _
                    ByVal NogyoKazei12E As Decimal,  _
                    ByVal NogyoKazei12F As Decimal,  _
                    ByVal NogyoKazei13A As Decimal,  _
                    ByVal NogyoKazei13C As Decimal,  _
                    ByVal NogyoKazei13D As Decimal,  _
                    ByVal NogyoKazei13E As Decimal,  _
                    ByVal NogyoKazei13F As Decimal,  _
                    ByVal NogyoKazei14A As Decimal,  _
                    ByVal NogyoKazei14C As Decimal,  _
                    ByVal NogyoKazei14D As Decimal,  _
                    ByVal NogyoKazei14E As Decimal,  _
                    ByVal NogyoKazei14F As Decimal,  _
                    ByVal NogyoKazei15A As Decimal,  _
                    ByVal NogyoKazei15C As Decimal,  _
                    ByVal NogyoKazei15D As Decimal,  _
                    ByVal NogyoKazei15E As Decimal,  _
                    ByVal NogyoKazei15F As Decimal,  _
                    ByVal NogyoKazei16A As Decimal,  _
                    ByVal NogyoKazei16C As Decimal,  _
                    ByVal NogyoKazei16D As Decimal,  _
                    ByVal NogyoKazei16E As Decimal,  _
                    ByVal NogyoKazei16F As Decimal,  _
                    ByVal NogyoKazei17A As Decimal,  _
                    ByVal NogyoKazei17B As Decimal,  _
                    ByVal NogyoKazei17C As Decimal,  _
                    ByVal NogyoKazei17D As Decimal,  _
                    ByVal NogyoKazei17E As Decimal,  _
                    ByVal NogyoKazei17F As Decimal,  _
                    ByVal NogyoKazei18A As Decimal,  _
                    ByVal NogyoKazei18C As Decimal,  _
                    ByVal NogyoKazei18D As Decimal,  _
                    ByVal NogyoKazei18E As Decimal,  _
                    ByVal NogyoKazei18F As Decimal,  _
                    ByVal NogyoKazei19A As Decimal,  _
                    ByVal NogyoKazei19B As Decimal,  _
                    ByVal NogyoKazei20A As Decimal,  _
                    ByVal NogyoKazei20B As Decimal,  _
                    ByVal NogyoKazei21A As Decimal,  _
                    ByVal NogyoKazei21B As Decimal,  _
                    ByVal NogyoKazei21C As Decimal,  _
                    ByVal NogyoKazei21D As Decimal,  _
                    ByVal NogyoKazei21E As Decimal,  _
                    ByVal NogyoKazei21F As Decimal,  _
                    ByVal NogyoKazei22A As Decimal,  _
                    ByVal NogyoKazei22B As Decimal,  _
                    ByVal NogyoKazei22C As Decimal,  _
                    ByVal NogyoKazei22D As Decimal,  _
                    ByVal NogyoKazei22E As Decimal,  _
                    ByVal NogyoKazei22F As Decimal,  _
                    ByVal NogyoKazei23A As Decimal,  _
                    ByVal NogyoKazei23B As Decimal,  _
                    ByVal NogyoKazei24A As Decimal,  _
                    ByVal NogyoKazei24B As Decimal,  _
                    ByVal NogyoKazei24C As Decimal,  _
                    ByVal NogyoKazei24D As Decimal,  _
                    ByVal NogyoKazei24E As Decimal,  _
                    ByVal NogyoKazei24F As Decimal,  _
                    ByVal NogyoKazei25A As Decimal,  _
                    ByVal NogyoKazei25B As Decimal,  _
                    ByVal NogyoKazei25C As Decimal,  _
                    ByVal NogyoKazei25D As Decimal,  _
                    ByVal NogyoKazei25E As Decimal,  _
                    ByVal NogyoKazei25F As Decimal,  _
                    ByVal NogyoKazei26A As Decimal,  _
                    ByVal NogyoKazei26B As Decimal,  _
                    ByVal NogyoKazeiName27 As String,  _
                    ByVal NogyoKazei27A As Decimal,  _
                    ByVal NogyoKazei27B As Decimal,  _
                    ByVal NogyoKazei27C As Decimal,  _
                    ByVal NogyoKazei27D As Decimal,  _
                    ByVal NogyoKazei27E As Decimal,  _
                    ByVal NogyoKazei27F As Decimal,  _
                    ByVal NogyoKazeiName28 As String,  _
                    ByVal NogyoKazei28A As Decimal,  _
                    ByVal NogyoKazei28B As Decimal,  _
                    ByVal NogyoKazei28C As Decimal,  _
                    ByVal NogyoKazei28D As Decimal,  _
                    ByVal NogyoKazei28E As Decimal,  _
                    ByVal NogyoKazei28F As Decimal,  _
                    ByVal NogyoKazeiName29 As String,  _
                    ByVal NogyoKazei29A As Decimal,  _
                    ByVal NogyoKazei29B As Decimal,  _
                    ByVal NogyoKazei29C As Decimal,  _
                    ByVal NogyoKazei29D As Decimal,  _
                    ByVal NogyoKazei29E As Decimal,  _
                    ByVal NogyoKazei29F As Decimal,  _
                    ByVal NogyoKazei30A As Decimal,  _
                    ByVal NogyoKazei30B As Decimal,  _
                    ByVal NogyoKazei30C As Decimal,  _
                    ByVal NogyoKazei30D As Decimal,  _
                    ByVal NogyoKazei30E As Decimal,  _
                    ByVal NogyoKazei30F As Decimal,  _
                    ByVal NogyoKazei31A As Decimal,  _
                    ByVal NogyoKazei31B As Decimal,  _
                    ByVal NogyoKazei31C As Decimal,  _
                    ByVal NogyoKazei31D As Decimal,  _
                    ByVal NogyoKazei31E As Decimal,  _
                    ByVal NogyoKazei31F As Decimal,  _
                    ByVal NogyoKazei32A As Decimal,  _
                    ByVal NogyoKazei33A As Decimal,  _
                    ByVal NogyoKazei34A As Decimal,  _
                    ByVal NogyoKazei35A As Decimal,  _
                    ByVal NogyoKazei36A As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_Shz10PerKazeiNogyoRow
            Dim rowT_Shz10PerKazeiNogyoRow As T_Shz10PerKazeiNogyoRow = CType(Me.NewRow,T_Shz10PerKazeiNogyoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, NogyoKazei1A, NogyoKazei1B, NogyoKazei1C, NogyoKazei1D, NogyoKazei1E, NogyoKazei1F, NogyoKazei2KajiA, NogyoKazei2KajiC, NogyoKazei2KajiD, NogyoKazei2KajiE, NogyoKazei2KajiF, NogyoKazei2JigyoA, NogyoKazei2JigyoB, NogyoKazei2JigyoC, NogyoKazei2JigyoD, NogyoKazei2JigyoE, NogyoKazei2JigyoF, NogyoKazei3A, NogyoKazei3B, NogyoKazei3C, NogyoKazei3D, NogyoKazei3E, NogyoKazei3F, NogyoKazeiMiseiC, NogyoKazeiMiseiD, NogyoKazeiMiseiE, NogyoKazeiMiseiF, NogyoKazei4A, NogyoKazei4B, NogyoKazei4C, NogyoKazei4D, NogyoKazei4E, NogyoKazei4F, NogyoKazei5A, NogyoKazei6A, NogyoKazei7A, NogyoKazei8A, NogyoKazei8B, NogyoKazei8C, NogyoKazei8D, NogyoKazei8E, NogyoKazei8F, NogyoKazei9A, NogyoKazei9B, NogyoKazei9C, NogyoKazei9D, NogyoKazei9E, NogyoKazei9F, NogyoKazei10A, NogyoKazei10B, NogyoKazei10C, NogyoKazei10D, NogyoKazei10E, NogyoKazei10F, NogyoKazei11A, NogyoKazei11B, NogyoKazei11C, NogyoKazei11D, NogyoKazei11E, NogyoKazei11F, NogyoKazei12A, NogyoKazei12B, NogyoKazei12C, NogyoKazei12D, NogyoKazei12E, NogyoKazei12F, NogyoKazei13A, NogyoKazei13C, NogyoKazei13D, NogyoKazei13E, NogyoKazei13F, NogyoKazei14A, NogyoKazei14C, NogyoKazei14D, NogyoKazei14E, NogyoKazei14F, NogyoKazei15A, NogyoKazei15C, NogyoKazei15D, NogyoKazei15E, NogyoKazei15F, NogyoKazei16A, NogyoKazei16C, NogyoKazei16D, NogyoKazei16E, NogyoKazei16F, NogyoKazei17A, NogyoKazei17B, NogyoKazei17C, NogyoKazei17D, NogyoKazei17E, NogyoKazei17F, NogyoKazei18A, NogyoKazei18C, NogyoKazei18D, NogyoKazei18E, NogyoKazei18F, NogyoKazei19A, NogyoKazei19B, NogyoKazei20A, NogyoKazei20B, NogyoKazei21A, NogyoKazei21B, NogyoKazei21C, NogyoKazei21D, NogyoKazei21E, NogyoKazei21F, NogyoKazei22A, NogyoKazei22B, NogyoKazei22C, NogyoKazei22D, NogyoKazei22E, NogyoKazei22F, NogyoKazei23A, NogyoKazei23B, NogyoKazei24A, NogyoKazei24B, NogyoKazei24C, NogyoKazei24D, NogyoKazei24E, NogyoKazei24F, NogyoKazei25A, NogyoKazei25B, NogyoKazei25C, NogyoKazei25D, NogyoKazei25E, NogyoKazei25F, NogyoKazei26A, NogyoKazei26B, NogyoKazeiName27, NogyoKazei27A, NogyoKazei27B, NogyoKazei27C, NogyoKazei27D, NogyoKazei27E, NogyoKazei27F, NogyoKazeiName28, NogyoKazei28A, NogyoKazei28B, NogyoKazei28C, NogyoKazei28D, NogyoKazei28E, NogyoKazei28F, NogyoKazeiName29, NogyoKazei29A, NogyoKazei29B, NogyoKazei29C, NogyoKazei29D, NogyoKazei29E, NogyoKazei29F, NogyoKazei30A, NogyoKazei30B, NogyoKazei30C, NogyoKazei30D, NogyoKazei30E, NogyoKazei30F, NogyoKazei31A, NogyoKazei31B, NogyoKazei31C, NogyoKazei31D, NogyoKazei31E, NogyoKazei31F, NogyoKazei32A, NogyoKazei33A, NogyoKazei34A, NogyoKazei35A, NogyoKazei36A, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_Shz10PerKazeiNogyoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_Shz10PerKazeiNogyoRow)
            Return rowT_Shz10PerKazeiNogyoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_Shz10PerKazeiNogyoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_Shz10PerKazeiNogyoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz10PerKazeiNogyoDataTable = CType(MyBase.Clone,T_Shz10PerKazeiNogyoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz10PerKazeiNogyoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnNogyoKazei1A = MyBase.Columns("NogyoKazei1A")
            Me.columnNogyoKazei1B = MyBase.Columns("NogyoKazei1B")
            Me.columnNogyoKazei1C = MyBase.Columns("NogyoKazei1C")
            Me.columnNogyoKazei1D = MyBase.Columns("NogyoKazei1D")
            Me.columnNogyoKazei1E = MyBase.Columns("NogyoKazei1E")
            Me.columnNogyoKazei1F = MyBase.Columns("NogyoKazei1F")
            Me.columnNogyoKazei2KajiA = MyBase.Columns("NogyoKazei2KajiA")
            Me.columnNogyoKazei2KajiC = MyBase.Columns("NogyoKazei2KajiC")
            Me.columnNogyoKazei2KajiD = MyBase.Columns("NogyoKazei2KajiD")
            Me.columnNogyoKazei2KajiE = MyBase.Columns("NogyoKazei2KajiE")
            Me.columnNogyoKazei2KajiF = MyBase.Columns("NogyoKazei2KajiF")
            Me.columnNogyoKazei2JigyoA = MyBase.Columns("NogyoKazei2JigyoA")
            Me.columnNogyoKazei2JigyoB = MyBase.Columns("NogyoKazei2JigyoB")
            Me.columnNogyoKazei2JigyoC = MyBase.Columns("NogyoKazei2JigyoC")
            Me.columnNogyoKazei2JigyoD = MyBase.Columns("NogyoKazei2JigyoD")
            Me.columnNogyoKazei2JigyoE = MyBase.Columns("NogyoKazei2JigyoE")
            Me.columnNogyoKazei2JigyoF = MyBase.Columns("NogyoKazei2JigyoF")
            Me.columnNogyoKazei3A = MyBase.Columns("NogyoKazei3A")
            Me.columnNogyoKazei3B = MyBase.Columns("NogyoKazei3B")
            Me.columnNogyoKazei3C = MyBase.Columns("NogyoKazei3C")
            Me.columnNogyoKazei3D = MyBase.Columns("NogyoKazei3D")
            Me.columnNogyoKazei3E = MyBase.Columns("NogyoKazei3E")
            Me.columnNogyoKazei3F = MyBase.Columns("NogyoKazei3F")
            Me.columnNogyoKazeiMiseiC = MyBase.Columns("NogyoKazeiMiseiC")
            Me.columnNogyoKazeiMiseiD = MyBase.Columns("NogyoKazeiMiseiD")
            Me.columnNogyoKazeiMiseiE = MyBase.Columns("NogyoKazeiMiseiE")
            Me.columnNogyoKazeiMiseiF = MyBase.Columns("NogyoKazeiMiseiF")
            Me.columnNogyoKazei4A = MyBase.Columns("NogyoKazei4A")
            Me.columnNogyoKazei4B = MyBase.Columns("NogyoKazei4B")
            Me.columnNogyoKazei4C = MyBase.Columns("NogyoKazei4C")
            Me.columnNogyoKazei4D = MyBase.Columns("NogyoKazei4D")
            Me.columnNogyoKazei4E = MyBase.Columns("NogyoKazei4E")
            Me.columnNogyoKazei4F = MyBase.Columns("NogyoKazei4F")
            Me.columnNogyoKazei5A = MyBase.Columns("NogyoKazei5A")
            Me.columnNogyoKazei6A = MyBase.Columns("NogyoKazei6A")
            Me.columnNogyoKazei7A = MyBase.Columns("NogyoKazei7A")
            Me.columnNogyoKazei8A = MyBase.Columns("NogyoKazei8A")
            Me.columnNogyoKazei8B = MyBase.Columns("NogyoKazei8B")
            Me.columnNogyoKazei8C = MyBase.Columns("NogyoKazei8C")
            Me.columnNogyoKazei8D = MyBase.Columns("NogyoKazei8D")
            Me.columnNogyoKazei8E = MyBase.Columns("NogyoKazei8E")
            Me.columnNogyoKazei8F = MyBase.Columns("NogyoKazei8F")
            Me.columnNogyoKazei9A = MyBase.Columns("NogyoKazei9A")
            Me.columnNogyoKazei9B = MyBase.Columns("NogyoKazei9B")
            Me.columnNogyoKazei9C = MyBase.Columns("NogyoKazei9C")
            Me.columnNogyoKazei9D = MyBase.Columns("NogyoKazei9D")
            Me.columnNogyoKazei9E = MyBase.Columns("NogyoKazei9E")
            Me.columnNogyoKazei9F = MyBase.Columns("NogyoKazei9F")
            Me.columnNogyoKazei10A = MyBase.Columns("NogyoKazei10A")
            Me.columnNogyoKazei10B = MyBase.Columns("NogyoKazei10B")
            Me.columnNogyoKazei10C = MyBase.Columns("NogyoKazei10C")
            Me.columnNogyoKazei10D = MyBase.Columns("NogyoKazei10D")
            Me.columnNogyoKazei10E = MyBase.Columns("NogyoKazei10E")
            Me.columnNogyoKazei10F = MyBase.Columns("NogyoKazei10F")
            Me.columnNogyoKazei11A = MyBase.Columns("NogyoKazei11A")
            Me.columnNogyoKazei11B = MyBase.Columns("NogyoKazei11B")
            Me.columnNogyoKazei11C = MyBase.Columns("NogyoKazei11C")
            Me.columnNogyoKazei11D = MyBase.Columns("NogyoKazei11D")
            Me.columnNogyoKazei11E = MyBase.Columns("NogyoKazei11E")
            Me.columnNogyoKazei11F = MyBase.Columns("NogyoKazei11F")
            Me.columnNogyoKazei12A = MyBase.Columns("NogyoKazei12A")
            Me.columnNogyoKazei12B = MyBase.Columns("NogyoKazei12B")
            Me.columnNogyoKazei12C = MyBase.Columns("NogyoKazei12C")
            Me.columnNogyoKazei12D = MyBase.Columns("NogyoKazei12D")
            Me.columnNogyoKazei12E = MyBase.Columns("NogyoKazei12E")
            Me.columnNogyoKazei12F = MyBase.Columns("NogyoKazei12F")
            Me.columnNogyoKazei13A = MyBase.Columns("NogyoKazei13A")
            Me.columnNogyoKazei13C = MyBase.Columns("NogyoKazei13C")
            Me.columnNogyoKazei13D = MyBase.Columns("NogyoKazei13D")
            Me.columnNogyoKazei13E = MyBase.Columns("NogyoKazei13E")
            Me.columnNogyoKazei13F = MyBase.Columns("NogyoKazei13F")
            Me.columnNogyoKazei14A = MyBase.Columns("NogyoKazei14A")
            Me.columnNogyoKazei14C = MyBase.Columns("NogyoKazei14C")
            Me.columnNogyoKazei14D = MyBase.Columns("NogyoKazei14D")
            Me.columnNogyoKazei14E = MyBase.Columns("NogyoKazei14E")
            Me.columnNogyoKazei14F = MyBase.Columns("NogyoKazei14F")
            Me.columnNogyoKazei15A = MyBase.Columns("NogyoKazei15A")
            Me.columnNogyoKazei15C = MyBase.Columns("NogyoKazei15C")
            Me.columnNogyoKazei15D = MyBase.Columns("NogyoKazei15D")
            Me.columnNogyoKazei15E = MyBase.Columns("NogyoKazei15E")
            Me.columnNogyoKazei15F = MyBase.Columns("NogyoKazei15F")
            Me.columnNogyoKazei16A = MyBase.Columns("NogyoKazei16A")
            Me.columnNogyoKazei16C = MyBase.Columns("NogyoKazei16C")
            Me.columnNogyoKazei16D = MyBase.Columns("NogyoKazei16D")
            Me.columnNogyoKazei16E = MyBase.Columns("NogyoKazei16E")
            Me.columnNogyoKazei16F = MyBase.Columns("NogyoKazei16F")
            Me.columnNogyoKazei17A = MyBase.Columns("NogyoKazei17A")
            Me.columnNogyoKazei17B = MyBase.Columns("NogyoKazei17B")
            Me.columnNogyoKazei17C = MyBase.Columns("NogyoKazei17C")
            Me.columnNogyoKazei17D = MyBase.Columns("NogyoKazei17D")
            Me.columnNogyoKazei17E = MyBase.Columns("NogyoKazei17E")
            Me.columnNogyoKazei17F = MyBase.Columns("NogyoKazei17F")
            Me.columnNogyoKazei18A = MyBase.Columns("NogyoKazei18A")
            Me.columnNogyoKazei18C = MyBase.Columns("NogyoKazei18C")
            Me.columnNogyoKazei18D = MyBase.Columns("NogyoKazei18D")
            Me.columnNogyoKazei18E = MyBase.Columns("NogyoKazei18E")
            Me.columnNogyoKazei18F = MyBase.Columns("NogyoKazei18F")
            Me.columnNogyoKazei19A = MyBase.Columns("NogyoKazei19A")
            Me.columnNogyoKazei19B = MyBase.Columns("NogyoKazei19B")
            Me.columnNogyoKazei20A = MyBase.Columns("NogyoKazei20A")
            Me.columnNogyoKazei20B = MyBase.Columns("NogyoKazei20B")
            Me.columnNogyoKazei21A = MyBase.Columns("NogyoKazei21A")
            Me.columnNogyoKazei21B = MyBase.Columns("NogyoKazei21B")
            Me.columnNogyoKazei21C = MyBase.Columns("NogyoKazei21C")
            Me.columnNogyoKazei21D = MyBase.Columns("NogyoKazei21D")
            Me.columnNogyoKazei21E = MyBase.Columns("NogyoKazei21E")
            Me.columnNogyoKazei21F = MyBase.Columns("NogyoKazei21F")
            Me.columnNogyoKazei22A = MyBase.Columns("NogyoKazei22A")
            Me.columnNogyoKazei22B = MyBase.Columns("NogyoKazei22B")
            Me.columnNogyoKazei22C = MyBase.Columns("NogyoKazei22C")
            Me.columnNogyoKazei22D = MyBase.Columns("NogyoKazei22D")
            Me.columnNogyoKazei22E = MyBase.Columns("NogyoKazei22E")
            Me.columnNogyoKazei22F = MyBase.Columns("NogyoKazei22F")
            Me.columnNogyoKazei23A = MyBase.Columns("NogyoKazei23A")
            Me.columnNogyoKazei23B = MyBase.Columns("NogyoKazei23B")
            Me.columnNogyoKazei24A = MyBase.Columns("NogyoKazei24A")
            Me.columnNogyoKazei24B = MyBase.Columns("NogyoKazei24B")
            Me.columnNogyoKazei24C = MyBase.Columns("NogyoKazei24C")
            Me.columnNogyoKazei24D = MyBase.Columns("NogyoKazei24D")
            Me.columnNogyoKazei24E = MyBase.Columns("NogyoKazei24E")
            Me.columnNogyoKazei24F = MyBase.Columns("NogyoKazei24F")
            Me.columnNogyoKazei25A = MyBase.Columns("NogyoKazei25A")
            Me.columnNogyoKazei25B = MyBase.Columns("NogyoKazei25B")
            Me.columnNogyoKazei25C = MyBase.Columns("NogyoKazei25C")
            Me.columnNogyoKazei25D = MyBase.Columns("NogyoKazei25D")
            Me.columnNogyoKazei25E = MyBase.Columns("NogyoKazei25E")
            Me.columnNogyoKazei25F = MyBase.Columns("NogyoKazei25F")
            Me.columnNogyoKazei26A = MyBase.Columns("NogyoKazei26A")
            Me.columnNogyoKazei26B = MyBase.Columns("NogyoKazei26B")
            Me.columnNogyoKazeiName27 = MyBase.Columns("NogyoKazeiName27")
            Me.columnNogyoKazei27A = MyBase.Columns("NogyoKazei27A")
            Me.columnNogyoKazei27B = MyBase.Columns("NogyoKazei27B")
            Me.columnNogyoKazei27C = MyBase.Columns("NogyoKazei27C")
            Me.columnNogyoKazei27D = MyBase.Columns("NogyoKazei27D")
            Me.columnNogyoKazei27E = MyBase.Columns("NogyoKazei27E")
            Me.columnNogyoKazei27F = MyBase.Columns("NogyoKazei27F")
            Me.columnNogyoKazeiName28 = MyBase.Columns("NogyoKazeiName28")
            Me.columnNogyoKazei28A = MyBase.Columns("NogyoKazei28A")
            Me.columnNogyoKazei28B = MyBase.Columns("NogyoKazei28B")
            Me.columnNogyoKazei28C = MyBase.Columns("NogyoKazei28C")
            Me.columnNogyoKazei28D = MyBase.Columns("NogyoKazei28D")
            Me.columnNogyoKazei28E = MyBase.Columns("NogyoKazei28E")
            Me.columnNogyoKazei28F = MyBase.Columns("NogyoKazei28F")
            Me.columnNogyoKazeiName29 = MyBase.Columns("NogyoKazeiName29")
            Me.columnNogyoKazei29A = MyBase.Columns("NogyoKazei29A")
            Me.columnNogyoKazei29B = MyBase.Columns("NogyoKazei29B")
            Me.columnNogyoKazei29C = MyBase.Columns("NogyoKazei29C")
            Me.columnNogyoKazei29D = MyBase.Columns("NogyoKazei29D")
            Me.columnNogyoKazei29E = MyBase.Columns("NogyoKazei29E")
            Me.columnNogyoKazei29F = MyBase.Columns("NogyoKazei29F")
            Me.columnNogyoKazei30A = MyBase.Columns("NogyoKazei30A")
            Me.columnNogyoKazei30B = MyBase.Columns("NogyoKazei30B")
            Me.columnNogyoKazei30C = MyBase.Columns("NogyoKazei30C")
            Me.columnNogyoKazei30D = MyBase.Columns("NogyoKazei30D")
            Me.columnNogyoKazei30E = MyBase.Columns("NogyoKazei30E")
            Me.columnNogyoKazei30F = MyBase.Columns("NogyoKazei30F")
            Me.columnNogyoKazei31A = MyBase.Columns("NogyoKazei31A")
            Me.columnNogyoKazei31B = MyBase.Columns("NogyoKazei31B")
            Me.columnNogyoKazei31C = MyBase.Columns("NogyoKazei31C")
            Me.columnNogyoKazei31D = MyBase.Columns("NogyoKazei31D")
            Me.columnNogyoKazei31E = MyBase.Columns("NogyoKazei31E")
            Me.columnNogyoKazei31F = MyBase.Columns("NogyoKazei31F")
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
