Partial Public Class Shz8perNogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perNogyoKazeiDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz8perNogyoKazeiRow)
        
        Private columnNogyoKazei28D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei28E As Global.System.Data.DataColumn
        
        Private columnNogyoKazeiName29 As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei29E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei30E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31B As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31C As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31D As Global.System.Data.DataColumn
        
        Private columnNogyoKazei31E As Global.System.Data.DataColumn
        
        Private columnNogyoKazei32A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei33A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei34A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei35A As Global.System.Data.DataColumn
        
        Private columnNogyoKazei36A As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei28DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei28D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei28EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei28E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazeiName29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiName29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei29AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei29A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei29BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei29B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei29CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei29C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei29DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei29D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei29EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei29E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei30AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei30A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei30BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei30B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei30CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei30C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei30DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei30D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei30EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei30E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei31AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei31A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei31BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei31B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei31CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei31C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei31DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei31D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei31EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei31E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei32AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei32A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei33AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei33A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei34AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei34A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei35AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei35A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NogyoKazei36AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei36A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz8perNogyoKazeiRow
            Get
                Return CType(Me.Rows(index),T_Shz8perNogyoKazeiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perNogyoKazeiRowChanging As T_Shz8perNogyoKazeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perNogyoKazeiRowChanged As T_Shz8perNogyoKazeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perNogyoKazeiRowDeleting As T_Shz8perNogyoKazeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perNogyoKazeiRowDeleted As T_Shz8perNogyoKazeiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_Shz8perNogyoKazeiRow(ByVal row As T_Shz8perNogyoKazeiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_Shz8perNogyoKazeiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal NogyoKazeiZeiTekiyoKbn As String,  _
                    ByVal NogyoKazei1A As Decimal,  _
                    ByVal NogyoKazei1B As Decimal,  _
                    ByVal NogyoKazei1C As Decimal,  _
                    ByVal NogyoKazei1D As Decimal,  _
                    ByVal NogyoKazei1E As Decimal,  _
                    ByVal NogyoKazei2KajiA As Decimal,  _
                    ByVal NogyoKazei2KajiC As Decimal,  _
                    ByVal NogyoKazei2KajiD As Decimal,  _
                    ByVal NogyoKazei2KajiE As Decimal,  _
                    ByVal NogyoKazei2JigyoA As Decimal,  _
                    ByVal NogyoKazei2JigyoB As Decimal,  _
                    ByVal NogyoKazei2JigyoC As Decimal,  _
                    ByVal NogyoKazei2JigyoD As Decimal,  _
                    ByVal NogyoKazei2JigyoE As Decimal,  _
                    ByVal NogyoKazei3A As Decimal,  _
                    ByVal NogyoKazei3B As Decimal,  _
                    ByVal NogyoKazei3C As Decimal,  _
                    ByVal NogyoKazei3D As Decimal,  _
                    ByVal NogyoKazei3E As Decimal,  _
                    ByVal NogyoKazeiMiseiC As Decimal,  _
                    ByVal NogyoKazeiMiseiD As Decimal,  _
                    ByVal NogyoKazeiMiseiE As Decimal,  _
                    ByVal NogyoKazei4A As Decimal,  _
                    ByVal NogyoKazei4B As Decimal,  _
                    ByVal NogyoKazei4C As Decimal,  _
                    ByVal NogyoKazei4D As Decimal,  _
                    ByVal NogyoKazei4E As Decimal,  _
                    ByVal NogyoKazei5A As Decimal,  _
                    ByVal NogyoKazei6A As Decimal,  _
                    ByVal NogyoKazei7A As Decimal,  _
                    ByVal NogyoKazei8A As Decimal,  _
                    ByVal NogyoKazei8B As Decimal,  _
                    ByVal NogyoKazei8C As Decimal,  _
                    ByVal NogyoKazei8D As Decimal,  _
                    ByVal NogyoKazei8E As Decimal,  _
                    ByVal NogyoKazei9A As Decimal,  _
                    ByVal NogyoKazei9B As Decimal,  _
                    ByVal NogyoKazei9C As Decimal,  _
                    ByVal NogyoKazei9D As Decimal,  _
                    ByVal NogyoKazei9E As Decimal,  _
                    ByVal NogyoKazei10A As Decimal,  _
                    ByVal NogyoKazei10B As Decimal,  _
                    ByVal NogyoKazei10C As Decimal,  _
                    ByVal NogyoKazei10D As Decimal,  _
                    ByVal NogyoKazei10E As Decimal,  _
                    ByVal NogyoKazei11A As Decimal,  _
                    ByVal NogyoKazei11B As Decimal,  _
                    ByVal NogyoKazei11C As Decimal,  _
                    ByVal NogyoKazei11D As Decimal,  _
                    ByVal NogyoKazei11E As Decimal,  _
                    ByVal NogyoKazei12A As Decimal,  _
                    ByVal NogyoKazei12B As Decimal,  _
                    ByVal NogyoKazei12C As Decimal,  _
                    ByVal NogyoKazei12D As Decimal,  _
                    ByVal NogyoKazei12E As Decimal,  _
                    ByVal NogyoKazei13A As Decimal,  _
                    ByVal NogyoKazei13C As Decimal,  _
                    ByVal NogyoKazei13D As Decimal,  _
                    ByVal NogyoKazei13E As Decimal,  _
                    ByVal NogyoKazei14A As Decimal,  _
                    ByVal NogyoKazei14C As Decimal,  _
                    ByVal NogyoKazei14D As Decimal,  _
                    ByVal NogyoKazei14E As Decimal,  _
                    ByVal NogyoKazei15A As Decimal,  _
                    ByVal NogyoKazei15C As Decimal,  _
                    ByVal NogyoKazei15D As Decimal,  _
                    ByVal NogyoKazei15E As Decimal,  _
                    ByVal NogyoKazei16A As Decimal,  _
                    ByVal NogyoKazei16C As Decimal,  _
                    ByVal NogyoKazei16D As Decimal,  _
                    ByVal NogyoKazei16E As Decimal,  _
                    ByVal NogyoKazei17A As Decimal,  _
                    ByVal NogyoKazei17B As Decimal,  _
                    ByVal NogyoKazei17C As Decimal,  _
                    ByVal NogyoKazei17D As Decimal,  _
                    ByVal NogyoKazei17E As Decimal,  _
                    ByVal NogyoKazei18A As Decimal,  _
                    ByVal NogyoKazei18C As Decimal,  _
                    ByVal NogyoKazei18D As Decimal,  _
                    ByVal NogyoKazei18E As Decimal,  _
                    ByVal NogyoKazei19A As Decimal,  _
                    ByVal NogyoKazei19B As Decimal,  _
                    ByVal NogyoKazei20A As Decimal,  _
                    ByVal NogyoKazei20B As Decimal,  _
                    ByVal NogyoKazei21A As Decimal,  _
                    ByVal NogyoKazei21B As Decimal,  _
                    ByVal NogyoKazei21C As Decimal,  _
                    ByVal NogyoKazei21D As Decimal,  _
                    ByVal NogyoKazei21E As Decimal,  _
                    ByVal NogyoKazei22A As Decimal,  _
                    ByVal NogyoKazei22B As Decimal,  _
                    ByVal NogyoKazei22C As Decimal,  _
                    ByVal NogyoKazei22D As Decimal,  _
                    ByVal NogyoKazei22E As Decimal,  _
                    ByVal NogyoKazei23A As Decimal,  _
                    ByVal NogyoKazei23B As Decimal,  _
                    ByVal NogyoKazei24A As Decimal,  _
                    ByVal NogyoKazei24B As Decimal,  _
                    ByVal NogyoKazei24C As Decimal,  _
                    ByVal NogyoKazei24D As Decimal,  _
                    ByVal NogyoKazei24E As Decimal,  _
                    ByVal NogyoKazei25A As Decimal,  _
                    ByVal NogyoKazei25B As Decimal,  _
                    ByVal NogyoKazei25C As Decimal,  _
                    ByVal NogyoKazei25D As Decimal,  _
                    ByVal NogyoKazei25E As Decimal,  _
                    ByVal NogyoKazei26A As Decimal,  _
                    ByVal NogyoKazei26B As Decimal,  _
                    ByVal NogyoKazeiName27 As String,  _
                    ByVal NogyoKazei27A As Decimal,  _
                    ByVal NogyoKazei27B As Decimal,  _
                    ByVal NogyoKazei27C As Decimal,  _
                    ByVal NogyoKazei27D As Decimal,  _
                    ByVal NogyoKazei27E As Decimal,  _
                    ByVal NogyoKazeiName28 As String,  _
                    ByVal NogyoKazei28A As Decimal,  _
                    ByVal NogyoKazei28B As Decimal,  _
                    ByVal NogyoKazei28C As Decimal,  _
                    ByVal NogyoKazei28D As Decimal,  _
                    ByVal NogyoKazei28E As Decimal,  _
                    ByVal NogyoKazeiName29 As String,  _
                    ByVal NogyoKazei29A As Decimal,  _
                    ByVal NogyoKazei29B As Decimal,  _
                    ByVal NogyoKazei29C As Decimal,  _
                    ByVal NogyoKazei29D As Decimal,  _
                    ByVal NogyoKazei29E As Decimal,  _
                    ByVal NogyoKazei30A As Decimal,  _
                    ByVal NogyoKazei30B As Decimal,  _
                    ByVal NogyoKazei30C As Decimal,  _
                    ByVal NogyoKazei30D As Decimal,  _
                    ByVal NogyoKazei30E As Decimal,  _
                    ByVal NogyoKazei31A As Decimal,  _
                    ByVal NogyoKazei31B As Decimal,  _
                    ByVal NogyoKazei31C As Decimal,  _
                    ByVal NogyoKazei31D As Decimal,  _
                    ByVal NogyoKazei31E As Decimal,  _
                    ByVal NogyoKazei32A As Decimal,  _
                    ByVal NogyoKazei33A As Decimal,  _
                    ByVal NogyoKazei34A As Decimal,  _
                    ByVal NogyoKazei35A As Decimal,  _
                    ByVal NogyoKazei36A As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_Shz8perNogyoKazeiRow
            Dim rowT_Shz8perNogyoKazeiRow As T_Shz8perNogyoKazeiRow = CType(Me.NewRow,T_Shz8perNogyoKazeiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, NogyoKazeiZeiTekiyoKbn, NogyoKazei1A, NogyoKazei1B, NogyoKazei1C, NogyoKazei1D, NogyoKazei1E, NogyoKazei2KajiA, NogyoKazei2KajiC, NogyoKazei2KajiD, NogyoKazei2KajiE, NogyoKazei2JigyoA, NogyoKazei2JigyoB, NogyoKazei2JigyoC, NogyoKazei2JigyoD, NogyoKazei2JigyoE, NogyoKazei3A, NogyoKazei3B, NogyoKazei3C, NogyoKazei3D, NogyoKazei3E, NogyoKazeiMiseiC, NogyoKazeiMiseiD, NogyoKazeiMiseiE, NogyoKazei4A, NogyoKazei4B, NogyoKazei4C, NogyoKazei4D, NogyoKazei4E, NogyoKazei5A, NogyoKazei6A, NogyoKazei7A, NogyoKazei8A, NogyoKazei8B, NogyoKazei8C, NogyoKazei8D, NogyoKazei8E, NogyoKazei9A, NogyoKazei9B, NogyoKazei9C, NogyoKazei9D, NogyoKazei9E, NogyoKazei10A, NogyoKazei10B, NogyoKazei10C, NogyoKazei10D, NogyoKazei10E, NogyoKazei11A, NogyoKazei11B, NogyoKazei11C, NogyoKazei11D, NogyoKazei11E, NogyoKazei12A, NogyoKazei12B, NogyoKazei12C, NogyoKazei12D, NogyoKazei12E, NogyoKazei13A, NogyoKazei13C, NogyoKazei13D, NogyoKazei13E, NogyoKazei14A, NogyoKazei14C, NogyoKazei14D, NogyoKazei14E, NogyoKazei15A, NogyoKazei15C, NogyoKazei15D, NogyoKazei15E, NogyoKazei16A, NogyoKazei16C, NogyoKazei16D, NogyoKazei16E, NogyoKazei17A, NogyoKazei17B, NogyoKazei17C, NogyoKazei17D, NogyoKazei17E, NogyoKazei18A, NogyoKazei18C, NogyoKazei18D, NogyoKazei18E, NogyoKazei19A, NogyoKazei19B, NogyoKazei20A, NogyoKazei20B, NogyoKazei21A, NogyoKazei21B, NogyoKazei21C, NogyoKazei21D, NogyoKazei21E, NogyoKazei22A, NogyoKazei22B, NogyoKazei22C, NogyoKazei22D, NogyoKazei22E, NogyoKazei23A, NogyoKazei23B, NogyoKazei24A, NogyoKazei24B, NogyoKazei24C, NogyoKazei24D, NogyoKazei24E, NogyoKazei25A, NogyoKazei25B, NogyoKazei25C, NogyoKazei25D, NogyoKazei25E, NogyoKazei26A, NogyoKazei26B, NogyoKazeiName27, NogyoKazei27A, NogyoKazei27B, NogyoKazei27C, NogyoKazei27D, NogyoKazei27E, NogyoKazeiName28, NogyoKazei28A, NogyoKazei28B, NogyoKazei28C, NogyoKazei28D, NogyoKazei28E, NogyoKazeiName29, NogyoKazei29A, NogyoKazei29B, NogyoKazei29C, NogyoKazei29D, NogyoKazei29E, NogyoKazei30A, NogyoKazei30B, NogyoKazei30C, NogyoKazei30D, NogyoKazei30E, NogyoKazei31A, NogyoKazei31B, NogyoKazei31C, NogyoKazei31D, NogyoKazei31E, NogyoKazei32A, NogyoKazei33A, NogyoKazei34A, NogyoKazei35A, NogyoKazei36A, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowT_Shz8perNogyoKazeiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_Shz8perNogyoKazeiRow)
            Return rowT_Shz8perNogyoKazeiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_Shz8perNogyoKazeiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_Shz8perNogyoKazeiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz8perNogyoKazeiDataTable = CType(MyBase.Clone,T_Shz8perNogyoKazeiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz8perNogyoKazeiDataTable()
        End Function
        
    End Class
    
End Class
