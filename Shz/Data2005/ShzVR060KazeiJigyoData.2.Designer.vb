Partial Public Class ShzVR060KazeiJigyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiJigyoDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR060KazeiJigyoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ShzVR060KazeiJigyoRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal JigyoKazei1A As Decimal,  _
                    ByVal JigyoKazei1B As Decimal,  _
                    ByVal JigyoKazei1C As Decimal,  _
                    ByVal JigyoKazei1D As Decimal,  _
                    ByVal JigyoKazei1F As Decimal,  _
                    ByVal JigyoKazei2A As Decimal,  _
                    ByVal JigyoKazei3A As Decimal,  _
                    ByVal JigyoKazei3B As Decimal,  _
                    ByVal JigyoKazei3C As Decimal,  _
                    ByVal JigyoKazei3D As Decimal,  _
                    ByVal JigyoKazei3E As Decimal,  _
                    ByVal JigyoKazei3F As Decimal,  _
                    ByVal JigyoKazei3G As Decimal,  _
                    ByVal JigyoKazei4A As Decimal,  _
                    ByVal JigyoKazei5A As Decimal,  _
                    ByVal JigyoKazei6A As Decimal,  _
                    ByVal JigyoKazei7A As Decimal,  _
                    ByVal JigyoKazei8A As Decimal,  _
                    ByVal JigyoKazei8B As Decimal,  _
                    ByVal JigyoKazei8C As Decimal,  _
                    ByVal JigyoKazei8F As Decimal,  _
                    ByVal JigyoKazei8G As Decimal,  _
                    ByVal JigyoKazei9A As Decimal,  _
                    ByVal JigyoKazei9B As Decimal,  _
                    ByVal JigyoKazei9C As Decimal,  _
                    ByVal JigyoKazei9F As Decimal,  _
                    ByVal JigyoKazei9G As Decimal,  _
                    ByVal JigyoKazei10A As Decimal,  _
                    ByVal JigyoKazei10C As Decimal,  _
                    ByVal JigyoKazei10F As Decimal,  _
                    ByVal JigyoKazei10G As Decimal,  _
                    ByVal JigyoKazei11A As Decimal,  _
                    ByVal JigyoKazei11B As Decimal,  _
                    ByVal JigyoKazei11C As Decimal,  _
                    ByVal JigyoKazei11F As Decimal,  _
                    ByVal JigyoKazei11G As Decimal,  _
                    ByVal JigyoKazei12A As Decimal,  _
                    ByVal JigyoKazei12B As Decimal,  _
                    ByVal JigyoKazei12C As Decimal,  _
                    ByVal JigyoKazei12D As Decimal,  _
                    ByVal JigyoKazei12E As Decimal,  _
                    ByVal JigyoKazei12F As Decimal,  _
                    ByVal JigyoKazei12G As Decimal,  _
                    ByVal JigyoKazei13A As Decimal,  _
                    ByVal JigyoKazei13B As Decimal,  _
                    ByVal JigyoKazei13C As Decimal,  _
                    ByVal JigyoKazei13D As Decimal,  _
                    ByVal JigyoKazei13E As Decimal,  _
                    ByVal JigyoKazei13F As Decimal,  _
                    ByVal JigyoKazei13G As Decimal,  _
                    ByVal JigyoKazei14A As Decimal,  _
                    ByVal JigyoKazei14B As Decimal,  _
                    ByVal JigyoKazei14C As Decimal,  _
                    ByVal JigyoKazei14D As Decimal,  _
                    ByVal JigyoKazei14E As Decimal,  _
                    ByVal JigyoKazei14F As Decimal,  _
                    ByVal JigyoKazei14G As Decimal,  _
                    ByVal JigyoKazei15A As Decimal,  _
                    ByVal JigyoKazei15B As Decimal,  _
                    ByVal JigyoKazei16A As Decimal,  _
                    ByVal JigyoKazei16C As Decimal,  _
                    ByVal JigyoKazei16F As Decimal,  _
                    ByVal JigyoKazei16G As Decimal,  _
                    ByVal JigyoKazei17A As Decimal,  _
                    ByVal JigyoKazei17C As Decimal,  _
                    ByVal JigyoKazei17D As Decimal,  _
                    ByVal JigyoKazei17E As Decimal,  _
                    ByVal JigyoKazei17F As Decimal,  _
                    ByVal JigyoKazei17G As Decimal,  _
                    ByVal JigyoKazei18A As Decimal,  _
                    ByVal JigyoKazei18B As Decimal,  _
                    ByVal JigyoKazei19A As Decimal,  _
                    ByVal JigyoKazei19B As Decimal,  _
                    ByVal JigyoKazei19C As Decimal,  _
                    ByVal JigyoKazei19D As Decimal,  _
                    ByVal JigyoKazei19E As Decimal,  _
                    ByVal JigyoKazei19F As Decimal,  _
                    ByVal JigyoKazei19G As Decimal,  _
                    ByVal JigyoKazei20A As Decimal,  _
                    ByVal JigyoKazei20B As Decimal,  _
                    ByVal JigyoKazei20C As Decimal,  _
                    ByVal JigyoKazei20F As Decimal,  _
                    ByVal JigyoKazei20G As Decimal,  _
                    ByVal JigyoKazei21A As Decimal,  _
                    ByVal JigyoKazei21B As Decimal,  _
                    ByVal JigyoKazei21C As Decimal,  _
                    ByVal JigyoKazei21F As Decimal,  _
                    ByVal JigyoKazei21G As Decimal,  _
                    ByVal JigyoKazei22A As Decimal,  _
                    ByVal JigyoKazei22B As Decimal,  _
                    ByVal JigyoKazei23A As Decimal,  _
                    ByVal JigyoKazei23B As Decimal,  _
                    ByVal JigyoKazei23C As Decimal,  _
                    ByVal JigyoKazei23F As Decimal,  _
                    ByVal JigyoKazei23G As Decimal,  _
                    ByVal JigyoKazei24A As Decimal,  _
                    ByVal JigyoKazei24B As Decimal,  _
                    ByVal JigyoKazeiName25 As String,  _
                    ByVal JigyoKazei25A As Decimal,  _
                    ByVal JigyoKazei25B As Decimal,  _
                    ByVal JigyoKazei25C As Decimal,  _
                    ByVal JigyoKazei25D As Decimal,  _
                    ByVal JigyoKazei25E As Decimal,  _
                    ByVal JigyoKazei25F As Decimal,  _
                    ByVal JigyoKazei25G As Decimal,  _
                    ByVal JigyoKazeiName26 As String,  _
                    ByVal JigyoKazei26A As Decimal,  _
                    ByVal JigyoKazei26B As Decimal,  _
                    ByVal JigyoKazei26C As Decimal,  _
                    ByVal JigyoKazei26D As Decimal,  _
                    ByVal JigyoKazei26E As Decimal,  _
                    ByVal JigyoKazei26F As Decimal,  _
                    ByVal JigyoKazei26G As Decimal,  _
                    ByVal JigyoKazeiName27 As String,  _
                    ByVal JigyoKazei27A As Decimal,  _
                    ByVal JigyoKazei27B As Decimal,  _
                    ByVal JigyoKazei27C As Decimal,  _
                    ByVal JigyoKazei27D As Decimal,  _
                    ByVal JigyoKazei27E As Decimal,  _
                    ByVal JigyoKazei27F As Decimal,  _
                    ByVal JigyoKazei27G As Decimal,  _
                    ByVal JigyoKazeiName28 As String,  _
                    ByVal JigyoKazei28A As Decimal,  _
                    ByVal JigyoKazei28B As Decimal,  _
                    ByVal JigyoKazei28C As Decimal,  _
                    ByVal JigyoKazei28D As Decimal,  _
                    ByVal JigyoKazei28E As Decimal,  _
                    ByVal JigyoKazei28F As Decimal,  _
                    ByVal JigyoKazei28G As Decimal,  _
                    ByVal JigyoKazeiName29 As String,  _
                    ByVal JigyoKazei29A As Decimal,  _
                    ByVal JigyoKazei29B As Decimal,  _
                    ByVal JigyoKazei29C As Decimal,  _
                    ByVal JigyoKazei29D As Decimal,  _
                    ByVal JigyoKazei29E As Decimal,  _
                    ByVal JigyoKazei29F As Decimal,  _
                    ByVal JigyoKazei29G As Decimal,  _
                    ByVal JigyoKazeiName30 As String,  _
                    ByVal JigyoKazei30A As Decimal,  _
                    ByVal JigyoKazei30B As Decimal,  _
                    ByVal JigyoKazei30C As Decimal,  _
                    ByVal JigyoKazei30D As Decimal,  _
                    ByVal JigyoKazei30E As Decimal,  _
                    ByVal JigyoKazei30F As Decimal,  _
                    ByVal JigyoKazei30G As Decimal,  _
                    ByVal JigyoKazei31A As Decimal,  _
                    ByVal JigyoKazei31B As Decimal,  _
                    ByVal JigyoKazei31C As Decimal,  _
                    ByVal JigyoKazei31D As Decimal,  _
                    ByVal JigyoKazei31E As Decimal,  _
                    ByVal JigyoKazei31F As Decimal,  _
                    ByVal JigyoKazei31G As Decimal,  _
                    ByVal JigyoKazei32A As Decimal,  _
                    ByVal JigyoKazei32B As Decimal,  _
                    ByVal JigyoKazei32C As Decimal,  _
                    ByVal JigyoKazei32D As Decimal,  _
                    ByVal JigyoKazei32E As Decimal,  _
                    ByVal JigyoKazei32F As Decimal,  _
                    ByVal JigyoKazei32G As Decimal,  _
                    ByVal JigyoKazei33A As Decimal,  _
                    ByVal JigyoKazei34A As Decimal,  _
                    ByVal JigyoKazei34C As Decimal,  _
                    ByVal JigyoKazei34D As Decimal,  _
                    ByVal JigyoKazei34E As Decimal,  _
                    ByVal JigyoKazei34F As Decimal,  _
                    ByVal JigyoKazei34G As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzVR060KazeiJigyoRow
            Dim rowT_ShzVR060KazeiJigyoRow As T_ShzVR060KazeiJigyoRow = CType(Me.NewRow,T_ShzVR060KazeiJigyoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, JigyoKazei1A, JigyoKazei1B, JigyoKazei1C, JigyoKazei1D, JigyoKazei1F, JigyoKazei2A, JigyoKazei3A, JigyoKazei3B, JigyoKazei3C, JigyoKazei3D, JigyoKazei3E, JigyoKazei3F, JigyoKazei3G, JigyoKazei4A, JigyoKazei5A, JigyoKazei6A, JigyoKazei7A, JigyoKazei8A, JigyoKazei8B, JigyoKazei8C, JigyoKazei8F, JigyoKazei8G, JigyoKazei9A, JigyoKazei9B, JigyoKazei9C, JigyoKazei9F, JigyoKazei9G, JigyoKazei10A, JigyoKazei10C, JigyoKazei10F, JigyoKazei10G, JigyoKazei11A, JigyoKazei11B, JigyoKazei11C, JigyoKazei11F, JigyoKazei11G, JigyoKazei12A, JigyoKazei12B, JigyoKazei12C, JigyoKazei12D, JigyoKazei12E, JigyoKazei12F, JigyoKazei12G, JigyoKazei13A, JigyoKazei13B, JigyoKazei13C, JigyoKazei13D, JigyoKazei13E, JigyoKazei13F, JigyoKazei13G, JigyoKazei14A, JigyoKazei14B, JigyoKazei14C, JigyoKazei14D, JigyoKazei14E, JigyoKazei14F, JigyoKazei14G, JigyoKazei15A, JigyoKazei15B, JigyoKazei16A, JigyoKazei16C, JigyoKazei16F, JigyoKazei16G, JigyoKazei17A, JigyoKazei17C, JigyoKazei17D, JigyoKazei17E, JigyoKazei17F, JigyoKazei17G, JigyoKazei18A, JigyoKazei18B, JigyoKazei19A, JigyoKazei19B, JigyoKazei19C, JigyoKazei19D, JigyoKazei19E, JigyoKazei19F, JigyoKazei19G, JigyoKazei20A, JigyoKazei20B, JigyoKazei20C, JigyoKazei20F, JigyoKazei20G, JigyoKazei21A, JigyoKazei21B, JigyoKazei21C, JigyoKazei21F, JigyoKazei21G, JigyoKazei22A, JigyoKazei22B, JigyoKazei23A, JigyoKazei23B, JigyoKazei23C, JigyoKazei23F, JigyoKazei23G, JigyoKazei24A, JigyoKazei24B, JigyoKazeiName25, JigyoKazei25A, JigyoKazei25B, JigyoKazei25C, JigyoKazei25D, JigyoKazei25E, JigyoKazei25F, JigyoKazei25G, JigyoKazeiName26, JigyoKazei26A, JigyoKazei26B, JigyoKazei26C, JigyoKazei26D, JigyoKazei26E, JigyoKazei26F, JigyoKazei26G, JigyoKazeiName27, JigyoKazei27A, JigyoKazei27B, JigyoKazei27C, JigyoKazei27D, JigyoKazei27E, JigyoKazei27F, JigyoKazei27G, JigyoKazeiName28, JigyoKazei28A, JigyoKazei28B, JigyoKazei28C, JigyoKazei28D, JigyoKazei28E, JigyoKazei28F, JigyoKazei28G, JigyoKazeiName29, JigyoKazei29A, JigyoKazei29B, JigyoKazei29C, JigyoKazei29D, JigyoKazei29E, JigyoKazei29F, JigyoKazei29G, JigyoKazeiName30, JigyoKazei30A, JigyoKazei30B, JigyoKazei30C, JigyoKazei30D, JigyoKazei30E, JigyoKazei30F, JigyoKazei30G, JigyoKazei31A, JigyoKazei31B, JigyoKazei31C, JigyoKazei31D, JigyoKazei31E, JigyoKazei31F, JigyoKazei31G, JigyoKazei32A, JigyoKazei32B, JigyoKazei32C, JigyoKazei32D, JigyoKazei32E, JigyoKazei32F, JigyoKazei32G, JigyoKazei33A, JigyoKazei34A, JigyoKazei34C, JigyoKazei34D, JigyoKazei34E, JigyoKazei34F, JigyoKazei34G, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_ShzVR060KazeiJigyoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ShzVR060KazeiJigyoRow)
            Return rowT_ShzVR060KazeiJigyoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzVR060KazeiJigyoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzVR060KazeiJigyoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzVR060KazeiJigyoDataTable = CType(MyBase.Clone,T_ShzVR060KazeiJigyoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzVR060KazeiJigyoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnJigyoKazei1A = MyBase.Columns("JigyoKazei1A")
            Me.columnJigyoKazei1B = MyBase.Columns("JigyoKazei1B")
            Me.columnJigyoKazei1C = MyBase.Columns("JigyoKazei1C")
            Me.columnJigyoKazei1D = MyBase.Columns("JigyoKazei1D")
            Me.columnJigyoKazei1F = MyBase.Columns("JigyoKazei1F")
            Me.columnJigyoKazei2A = MyBase.Columns("JigyoKazei2A")
            Me.columnJigyoKazei3A = MyBase.Columns("JigyoKazei3A")
            Me.columnJigyoKazei3B = MyBase.Columns("JigyoKazei3B")
            Me.columnJigyoKazei3C = MyBase.Columns("JigyoKazei3C")
            Me.columnJigyoKazei3D = MyBase.Columns("JigyoKazei3D")
            Me.columnJigyoKazei3E = MyBase.Columns("JigyoKazei3E")
            Me.columnJigyoKazei3F = MyBase.Columns("JigyoKazei3F")
            Me.columnJigyoKazei3G = MyBase.Columns("JigyoKazei3G")
            Me.columnJigyoKazei4A = MyBase.Columns("JigyoKazei4A")
            Me.columnJigyoKazei5A = MyBase.Columns("JigyoKazei5A")
            Me.columnJigyoKazei6A = MyBase.Columns("JigyoKazei6A")
            Me.columnJigyoKazei7A = MyBase.Columns("JigyoKazei7A")
            Me.columnJigyoKazei8A = MyBase.Columns("JigyoKazei8A")
            Me.columnJigyoKazei8B = MyBase.Columns("JigyoKazei8B")
            Me.columnJigyoKazei8C = MyBase.Columns("JigyoKazei8C")
            Me.columnJigyoKazei8F = MyBase.Columns("JigyoKazei8F")
            Me.columnJigyoKazei8G = MyBase.Columns("JigyoKazei8G")
            Me.columnJigyoKazei9A = MyBase.Columns("JigyoKazei9A")
            Me.columnJigyoKazei9B = MyBase.Columns("JigyoKazei9B")
            Me.columnJigyoKazei9C = MyBase.Columns("JigyoKazei9C")
            Me.columnJigyoKazei9F = MyBase.Columns("JigyoKazei9F")
            Me.columnJigyoKazei9G = MyBase.Columns("JigyoKazei9G")
            Me.columnJigyoKazei10A = MyBase.Columns("JigyoKazei10A")
            Me.columnJigyoKazei10C = MyBase.Columns("JigyoKazei10C")
            Me.columnJigyoKazei10F = MyBase.Columns("JigyoKazei10F")
            Me.columnJigyoKazei10G = MyBase.Columns("JigyoKazei10G")
            Me.columnJigyoKazei11A = MyBase.Columns("JigyoKazei11A")
            Me.columnJigyoKazei11B = MyBase.Columns("JigyoKazei11B")
            Me.columnJigyoKazei11C = MyBase.Columns("JigyoKazei11C")
            Me.columnJigyoKazei11F = MyBase.Columns("JigyoKazei11F")
            Me.columnJigyoKazei11G = MyBase.Columns("JigyoKazei11G")
            Me.columnJigyoKazei12A = MyBase.Columns("JigyoKazei12A")
            Me.columnJigyoKazei12B = MyBase.Columns("JigyoKazei12B")
            Me.columnJigyoKazei12C = MyBase.Columns("JigyoKazei12C")
            Me.columnJigyoKazei12D = MyBase.Columns("JigyoKazei12D")
            Me.columnJigyoKazei12E = MyBase.Columns("JigyoKazei12E")
            Me.columnJigyoKazei12F = MyBase.Columns("JigyoKazei12F")
            Me.columnJigyoKazei12G = MyBase.Columns("JigyoKazei12G")
            Me.columnJigyoKazei13A = MyBase.Columns("JigyoKazei13A")
            Me.columnJigyoKazei13B = MyBase.Columns("JigyoKazei13B")
            Me.columnJigyoKazei13C = MyBase.Columns("JigyoKazei13C")
            Me.columnJigyoKazei13D = MyBase.Columns("JigyoKazei13D")
            Me.columnJigyoKazei13E = MyBase.Columns("JigyoKazei13E")
            Me.columnJigyoKazei13F = MyBase.Columns("JigyoKazei13F")
            Me.columnJigyoKazei13G = MyBase.Columns("JigyoKazei13G")
            Me.columnJigyoKazei14A = MyBase.Columns("JigyoKazei14A")
            Me.columnJigyoKazei14B = MyBase.Columns("JigyoKazei14B")
            Me.columnJigyoKazei14C = MyBase.Columns("JigyoKazei14C")
            Me.columnJigyoKazei14D = MyBase.Columns("JigyoKazei14D")
            Me.columnJigyoKazei14E = MyBase.Columns("JigyoKazei14E")
            Me.columnJigyoKazei14F = MyBase.Columns("JigyoKazei14F")
            Me.columnJigyoKazei14G = MyBase.Columns("JigyoKazei14G")
            Me.columnJigyoKazei15A = MyBase.Columns("JigyoKazei15A")
            Me.columnJigyoKazei15B = MyBase.Columns("JigyoKazei15B")
            Me.columnJigyoKazei16A = MyBase.Columns("JigyoKazei16A")
            Me.columnJigyoKazei16C = MyBase.Columns("JigyoKazei16C")
            Me.columnJigyoKazei16F = MyBase.Columns("JigyoKazei16F")
            Me.columnJigyoKazei16G = MyBase.Columns("JigyoKazei16G")
            Me.columnJigyoKazei17A = MyBase.Columns("JigyoKazei17A")
            Me.columnJigyoKazei17C = MyBase.Columns("JigyoKazei17C")
            Me.columnJigyoKazei17D = MyBase.Columns("JigyoKazei17D")
            Me.columnJigyoKazei17E = MyBase.Columns("JigyoKazei17E")
            Me.columnJigyoKazei17F = MyBase.Columns("JigyoKazei17F")
            Me.columnJigyoKazei17G = MyBase.Columns("JigyoKazei17G")
            Me.columnJigyoKazei18A = MyBase.Columns("JigyoKazei18A")
            Me.columnJigyoKazei18B = MyBase.Columns("JigyoKazei18B")
            Me.columnJigyoKazei19A = MyBase.Columns("JigyoKazei19A")
            Me.columnJigyoKazei19B = MyBase.Columns("JigyoKazei19B")
            Me.columnJigyoKazei19C = MyBase.Columns("JigyoKazei19C")
            Me.columnJigyoKazei19D = MyBase.Columns("JigyoKazei19D")
            Me.columnJigyoKazei19E = MyBase.Columns("JigyoKazei19E")
            Me.columnJigyoKazei19F = MyBase.Columns("JigyoKazei19F")
            Me.columnJigyoKazei19G = MyBase.Columns("JigyoKazei19G")
            Me.columnJigyoKazei20A = MyBase.Columns("JigyoKazei20A")
            Me.columnJigyoKazei20B = MyBase.Columns("JigyoKazei20B")
            Me.columnJigyoKazei20C = MyBase.Columns("JigyoKazei20C")
            Me.columnJigyoKazei20F = MyBase.Columns("JigyoKazei20F")
            Me.columnJigyoKazei20G = MyBase.Columns("JigyoKazei20G")
            Me.columnJigyoKazei21A = MyBase.Columns("JigyoKazei21A")
            Me.columnJigyoKazei21B = MyBase.Columns("JigyoKazei21B")
            Me.columnJigyoKazei21C = MyBase.Columns("JigyoKazei21C")
            Me.columnJigyoKazei21F = MyBase.Columns("JigyoKazei21F")
            Me.columnJigyoKazei21G = MyBase.Columns("JigyoKazei21G")
            Me.columnJigyoKazei22A = MyBase.Columns("JigyoKazei22A")
            Me.columnJigyoKazei22B = MyBase.Columns("JigyoKazei22B")
            Me.columnJigyoKazei23A = MyBase.Columns("JigyoKazei23A")
            Me.columnJigyoKazei23B = MyBase.Columns("JigyoKazei23B")
            Me.columnJigyoKazei23C = MyBase.Columns("JigyoKazei23C")
            Me.columnJigyoKazei23F = MyBase.Columns("JigyoKazei23F")
            Me.columnJigyoKazei23G = MyBase.Columns("JigyoKazei23G")
            Me.columnJigyoKazei24A = MyBase.Columns("JigyoKazei24A")
            Me.columnJigyoKazei24B = MyBase.Columns("JigyoKazei24B")
            Me.columnJigyoKazeiName25 = MyBase.Columns("JigyoKazeiName25")
            Me.columnJigyoKazei25A = MyBase.Columns("JigyoKazei25A")
            Me.columnJigyoKazei25B = MyBase.Columns("JigyoKazei25B")
            Me.columnJigyoKazei25C = MyBase.Columns("JigyoKazei25C")
            Me.columnJigyoKazei25D = MyBase.Columns("JigyoKazei25D")
            Me.columnJigyoKazei25E = MyBase.Columns("JigyoKazei25E")
            Me.columnJigyoKazei25F = MyBase.Columns("JigyoKazei25F")
            Me.columnJigyoKazei25G = MyBase.Columns("JigyoKazei25G")
            Me.columnJigyoKazeiName26 = MyBase.Columns("JigyoKazeiName26")
            Me.columnJigyoKazei26A = MyBase.Columns("JigyoKazei26A")
            Me.columnJigyoKazei26B = MyBase.Columns("JigyoKazei26B")
            Me.columnJigyoKazei26C = MyBase.Columns("JigyoKazei26C")
            Me.columnJigyoKazei26D = MyBase.Columns("JigyoKazei26D")
            Me.columnJigyoKazei26E = MyBase.Columns("JigyoKazei26E")
            Me.columnJigyoKazei26F = MyBase.Columns("JigyoKazei26F")
            Me.columnJigyoKazei26G = MyBase.Columns("JigyoKazei26G")
            Me.columnJigyoKazeiName27 = MyBase.Columns("JigyoKazeiName27")
            Me.columnJigyoKazei27A = MyBase.Columns("JigyoKazei27A")
            Me.columnJigyoKazei27B = MyBase.Columns("JigyoKazei27B")
            Me.columnJigyoKazei27C = MyBase.Columns("JigyoKazei27C")
            Me.columnJigyoKazei27D = MyBase.Columns("JigyoKazei27D")
            Me.columnJigyoKazei27E = MyBase.Columns("JigyoKazei27E")
            Me.columnJigyoKazei27F = MyBase.Columns("JigyoKazei27F")
            Me.columnJigyoKazei27G = MyBase.Columns("JigyoKazei27G")
            Me.columnJigyoKazeiName28 = MyBase.Columns("JigyoKazeiName28")
            Me.columnJigyoKazei28A = MyBase.Columns("JigyoKazei28A")
            Me.columnJigyoKazei28B = MyBase.Columns("JigyoKazei28B")
            Me.columnJigyoKazei28C = MyBase.Columns("JigyoKazei28C")
            Me.columnJigyoKazei28D = MyBase.Columns("JigyoKazei28D")
            Me.columnJigyoKazei28E = MyBase.Columns("JigyoKazei28E")
            Me.columnJigyoKazei28F = MyBase.Columns("JigyoKazei28F")
            Me.columnJigyoKazei28G = MyBase.Columns("JigyoKazei28G")
            Me.columnJigyoKazeiName29 = MyBase.Columns("JigyoKazeiName29")
            Me.columnJigyoKazei29A = MyBase.Columns("JigyoKazei29A")
            Me.columnJigyoKazei29B = MyBase.Columns("JigyoKazei29B")
            Me.columnJigyoKazei29C = MyBase.Columns("JigyoKazei29C")
            Me.columnJigyoKazei29D = MyBase.Columns("JigyoKazei29D")
            Me.columnJigyoKazei29E = MyBase.Columns("JigyoKazei29E")
            Me.columnJigyoKazei29F = MyBase.Columns("JigyoKazei29F")
            Me.columnJigyoKazei29G = MyBase.Columns("JigyoKazei29G")
            Me.columnJigyoKazeiName30 = MyBase.Columns("JigyoKazeiName30")
            Me.columnJigyoKazei30A = MyBase.Columns("JigyoKazei30A")
            Me.columnJigyoKazei30B = MyBase.Columns("JigyoKazei30B")
            Me.columnJigyoKazei30C = MyBase.Columns("JigyoKazei30C")
            Me.columnJigyoKazei30D = MyBase.Columns("JigyoKazei30D")
            Me.columnJigyoKazei30E = MyBase.Columns("JigyoKazei30E")
            Me.columnJigyoKazei30F = MyBase.Columns("JigyoKazei30F")
            Me.columnJigyoKazei30G = MyBase.Columns("JigyoKazei30G")
            Me.columnJigyoKazei31A = MyBase.Columns("JigyoKazei31A")
            Me.columnJigyoKazei31B = MyBase.Columns("JigyoKazei31B")
            Me.columnJigyoKazei31C = MyBase.Columns("JigyoKazei31C")
            Me.columnJigyoKazei31D = MyBase.Columns("JigyoKazei31D")
            Me.columnJigyoKazei31E = MyBase.Columns("JigyoKazei31E")
            Me.columnJigyoKazei31F = MyBase.Columns("JigyoKazei31F")
            Me.columnJigyoKazei31G = MyBase.Columns("JigyoKazei31G")
            Me.columnJigyoKazei32A = MyBase.Columns("JigyoKazei32A")
            Me.columnJigyoKazei32B = MyBase.Columns("JigyoKazei32B")
            Me.columnJigyoKazei32C = MyBase.Columns("JigyoKazei32C")
            Me.columnJigyoKazei32D = MyBase.Columns("JigyoKazei32D")
            Me.columnJigyoKazei32E = MyBase.Columns("JigyoKazei32E")
            Me.columnJigyoKazei32F = MyBase.Columns("JigyoKazei32F")
            Me.columnJigyoKazei32G = MyBase.Columns("JigyoKazei32G")
            Me.columnJigyoKazei33A = MyBase.Columns("JigyoKazei33A")
            Me.columnJigyoKazei34A = MyBase.Columns("JigyoKazei34A")
            Me.columnJigyoKazei34C = MyBase.Columns("JigyoKazei34C")
            Me.columnJigyoKazei34D = MyBase.Columns("JigyoKazei34D")
            Me.columnJigyoKazei34E = MyBase.Columns("JigyoKazei34E")
            Me.columnJigyoKazei34F = MyBase.Columns("JigyoKazei34F")
            Me.columnJigyoKazei34G = MyBase.Columns("JigyoKazei34G")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
