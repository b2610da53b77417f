Partial Public Class Shz8perJigyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perJigyoKazeiDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz8perJigyoKazeiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei31AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei31BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei31CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei31DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei31EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei32AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei32BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei32CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei32DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei32EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKazei33AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei33A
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As T_Shz8perJigyoKazeiRow
            Get
                Return CType(Me.Rows(index),T_Shz8perJigyoKazeiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perJigyoKazeiRowChanging As T_Shz8perJigyoKazeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perJigyoKazeiRowChanged As T_Shz8perJigyoKazeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perJigyoKazeiRowDeleting As T_Shz8perJigyoKazeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perJigyoKazeiRowDeleted As T_Shz8perJigyoKazeiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_Shz8perJigyoKazeiRow(ByVal row As T_Shz8perJigyoKazeiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_Shz8perJigyoKazeiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal JigyoKazeiZeiTekiyoKbn As String,  _
                    ByVal JigyoKazei1A As Decimal,  _
                    ByVal JigyoKazei1B As Decimal,  _
                    ByVal JigyoKazei1C As Decimal,  _
                    ByVal JigyoKazei1D As Decimal,  _
                    ByVal JigyoKazei1E As Decimal,  _
                    ByVal JigyoKazei2A As Decimal,  _
                    ByVal JigyoKazei3A As Decimal,  _
                    ByVal JigyoKazei3B As Decimal,  _
                    ByVal JigyoKazei3C As Decimal,  _
                    ByVal JigyoKazei3D As Decimal,  _
                    ByVal JigyoKazei3E As Decimal,  _
                    ByVal JigyoKazei4A As Decimal,  _
                    ByVal JigyoKazei5A As Decimal,  _
                    ByVal JigyoKazei6A As Decimal,  _
                    ByVal JigyoKazei7A As Decimal,  _
                    ByVal JigyoKazei8A As Decimal,  _
                    ByVal JigyoKazei8B As Decimal,  _
                    ByVal JigyoKazei8C As Decimal,  _
                    ByVal JigyoKazei8D As Decimal,  _
                    ByVal JigyoKazei8E As Decimal,  _
                    ByVal JigyoKazei9A As Decimal,  _
                    ByVal JigyoKazei9B As Decimal,  _
                    ByVal JigyoKazei9C As Decimal,  _
                    ByVal JigyoKazei9D As Decimal,  _
                    ByVal JigyoKazei9E As Decimal,  _
                    ByVal JigyoKazei10A As Decimal,  _
                    ByVal JigyoKazei10C As Decimal,  _
                    ByVal JigyoKazei10D As Decimal,  _
                    ByVal JigyoKazei10E As Decimal,  _
                    ByVal JigyoKazei11A As Decimal,  _
                    ByVal JigyoKazei11B As Decimal,  _
                    ByVal JigyoKazei11C As Decimal,  _
                    ByVal JigyoKazei11D As Decimal,  _
                    ByVal JigyoKazei11E As Decimal,  _
                    ByVal JigyoKazei12A As Decimal,  _
                    ByVal JigyoKazei12B As Decimal,  _
                    ByVal JigyoKazei12C As Decimal,  _
                    ByVal JigyoKazei12D As Decimal,  _
                    ByVal JigyoKazei12E As Decimal,  _
                    ByVal JigyoKazei13A As Decimal,  _
                    ByVal JigyoKazei13B As Decimal,  _
                    ByVal JigyoKazei13C As Decimal,  _
                    ByVal JigyoKazei13D As Decimal,  _
                    ByVal JigyoKazei13E As Decimal,  _
                    ByVal JigyoKazei14A As Decimal,  _
                    ByVal JigyoKazei14B As Decimal,  _
                    ByVal JigyoKazei14C As Decimal,  _
                    ByVal JigyoKazei14D As Decimal,  _
                    ByVal JigyoKazei14E As Decimal,  _
                    ByVal JigyoKazei15A As Decimal,  _
                    ByVal JigyoKazei15B As Decimal,  _
                    ByVal JigyoKazei16A As Decimal,  _
                    ByVal JigyoKazei16C As Decimal,  _
                    ByVal JigyoKazei16D As Decimal,  _
                    ByVal JigyoKazei16E As Decimal,  _
                    ByVal JigyoKazei17A As Decimal,  _
                    ByVal JigyoKazei17C As Decimal,  _
                    ByVal JigyoKazei17D As Decimal,  _
                    ByVal JigyoKazei17E As Decimal,  _
                    ByVal JigyoKazei18A As Decimal,  _
                    ByVal JigyoKazei18B As Decimal,  _
                    ByVal JigyoKazei19A As Decimal,  _
                    ByVal JigyoKazei19B As Decimal,  _
                    ByVal JigyoKazei19C As Decimal,  _
                    ByVal JigyoKazei19D As Decimal,  _
                    ByVal JigyoKazei19E As Decimal,  _
                    ByVal JigyoKazei20A As Decimal,  _
                    ByVal JigyoKazei20B As Decimal,  _
                    ByVal JigyoKazei20C As Decimal,  _
                    ByVal JigyoKazei20D As Decimal,  _
                    ByVal JigyoKazei20E As Decimal,  _
                    ByVal JigyoKazei21A As Decimal,  _
                    ByVal JigyoKazei21B As Decimal,  _
                    ByVal JigyoKazei21C As Decimal,  _
                    ByVal JigyoKazei21D As Decimal,  _
                    ByVal JigyoKazei21E As Decimal,  _
                    ByVal JigyoKazei22A As Decimal,  _
                    ByVal JigyoKazei22B As Decimal,  _
                    ByVal JigyoKazei23A As Decimal,  _
                    ByVal JigyoKazei23B As Decimal,  _
                    ByVal JigyoKazei23C As Decimal,  _
                    ByVal JigyoKazei23D As Decimal,  _
                    ByVal JigyoKazei23E As Decimal,  _
                    ByVal JigyoKazei24A As Decimal,  _
                    ByVal JigyoKazei24B As Decimal,  _
                    ByVal JigyoKazeiName25 As String,  _
                    ByVal JigyoKazei25A As Decimal,  _
                    ByVal JigyoKazei25B As Decimal,  _
                    ByVal JigyoKazei25C As Decimal,  _
                    ByVal JigyoKazei25D As Decimal,  _
                    ByVal JigyoKazei25E As Decimal,  _
                    ByVal JigyoKazeiName26 As String,  _
                    ByVal JigyoKazei26A As Decimal,  _
                    ByVal JigyoKazei26B As Decimal,  _
                    ByVal JigyoKazei26C As Decimal,  _
                    ByVal JigyoKazei26D As Decimal,  _
                    ByVal JigyoKazei26E As Decimal,  _
                    ByVal JigyoKazeiName27 As String,  _
                    ByVal JigyoKazei27A As Decimal,  _
                    ByVal JigyoKazei27B As Decimal,  _
                    ByVal JigyoKazei27C As Decimal,  _
                    ByVal JigyoKazei27D As Decimal,  _
                    ByVal JigyoKazei27E As Decimal,  _
                    ByVal JigyoKazeiName28 As String,  _
                    ByVal JigyoKazei28A As Decimal,  _
                    ByVal JigyoKazei28B As Decimal,  _
                    ByVal JigyoKazei28C As Decimal,  _
                    ByVal JigyoKazei28D As Decimal,  _
                    ByVal JigyoKazei28E As Decimal,  _
                    ByVal JigyoKazeiName29 As String,  _
                    ByVal JigyoKazei29A As Decimal,  _
                    ByVal JigyoKazei29B As Decimal,  _
                    ByVal JigyoKazei29C As Decimal,  _
                    ByVal JigyoKazei29D As Decimal,  _
                    ByVal JigyoKazei29E As Decimal,  _
                    ByVal JigyoKazeiName30 As String,  _
                    ByVal JigyoKazei30A As Decimal,  _
                    ByVal JigyoKazei30B As Decimal,  _
                    ByVal JigyoKazei30C As Decimal,  _
                    ByVal JigyoKazei30D As Decimal,  _
                    ByVal JigyoKazei30E As Decimal,  _
                    ByVal JigyoKazei31A As Decimal,  _
                    ByVal JigyoKazei31B As Decimal,  _
                    ByVal JigyoKazei31C As Decimal,  _
                    ByVal JigyoKazei31D As Decimal,  _
                    ByVal JigyoKazei31E As Decimal,  _
                    ByVal JigyoKazei32A As Decimal,  _
                    ByVal JigyoKazei32B As Decimal,  _
                    ByVal JigyoKazei32C As Decimal,  _
                    ByVal JigyoKazei32D As Decimal,  _
                    ByVal JigyoKazei32E As Decimal,  _
                    ByVal JigyoKazei33A As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_Shz8perJigyoKazeiRow
            Dim row0 As T_Shz8perJigyoKazeiRow = CType(Me.NewRow,T_Shz8perJigyoKazeiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, JigyoKazeiZeiTekiyoKbn, JigyoKazei1A, JigyoKazei1B, JigyoKazei1C, JigyoKazei1D, JigyoKazei1E, JigyoKazei2A, JigyoKazei3A, JigyoKazei3B, JigyoKazei3C, JigyoKazei3D, JigyoKazei3E, JigyoKazei4A, JigyoKazei5A, JigyoKazei6A, JigyoKazei7A, JigyoKazei8A, JigyoKazei8B, JigyoKazei8C, JigyoKazei8D, JigyoKazei8E, JigyoKazei9A, JigyoKazei9B, JigyoKazei9C, JigyoKazei9D, JigyoKazei9E, JigyoKazei10A, JigyoKazei10C, JigyoKazei10D, JigyoKazei10E, JigyoKazei11A, JigyoKazei11B, JigyoKazei11C, JigyoKazei11D, JigyoKazei11E, JigyoKazei12A, JigyoKazei12B, JigyoKazei12C, JigyoKazei12D, JigyoKazei12E, JigyoKazei13A, JigyoKazei13B, JigyoKazei13C, JigyoKazei13D, JigyoKazei13E, JigyoKazei14A, JigyoKazei14B, JigyoKazei14C, JigyoKazei14D, JigyoKazei14E, JigyoKazei15A, JigyoKazei15B, JigyoKazei16A, JigyoKazei16C, JigyoKazei16D, JigyoKazei16E, JigyoKazei17A, JigyoKazei17C, JigyoKazei17D, JigyoKazei17E, JigyoKazei18A, JigyoKazei18B, JigyoKazei19A, JigyoKazei19B, JigyoKazei19C, JigyoKazei19D, JigyoKazei19E, JigyoKazei20A, JigyoKazei20B, JigyoKazei20C, JigyoKazei20D, JigyoKazei20E, JigyoKazei21A, JigyoKazei21B, JigyoKazei21C, JigyoKazei21D, JigyoKazei21E, JigyoKazei22A, JigyoKazei22B, JigyoKazei23A, JigyoKazei23B, JigyoKazei23C, JigyoKazei23D, JigyoKazei23E, JigyoKazei24A, JigyoKazei24B, JigyoKazeiName25, JigyoKazei25A, JigyoKazei25B, JigyoKazei25C, JigyoKazei25D, JigyoKazei25E, JigyoKazeiName26, JigyoKazei26A, JigyoKazei26B, JigyoKazei26C, JigyoKazei26D, JigyoKazei26E, JigyoKazeiName27, JigyoKazei27A, JigyoKazei27B, JigyoKazei27C, JigyoKazei27D, JigyoKazei27E, JigyoKazeiName28, JigyoKazei28A, JigyoKazei28B, JigyoKazei28C, JigyoKazei28D, JigyoKazei28E, JigyoKazeiName29, JigyoKazei29A, JigyoKazei29B, JigyoKazei29C, JigyoKazei29D, JigyoKazei29E, JigyoKazeiName30, JigyoKazei30A, JigyoKazei30B, JigyoKazei30C, JigyoKazei30D, JigyoKazei30E, JigyoKazei31A, JigyoKazei31B, JigyoKazei31C, JigyoKazei31D, JigyoKazei31E, JigyoKazei32A, JigyoKazei32B, JigyoKazei32C, JigyoKazei32D, JigyoKazei32E, JigyoKazei33A, RowVersion, LastUpdateUserID, LastUpdateTime}
            row0.ItemArray = columnValuesArray
            Me.Rows.Add(row0)
            Return row0
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_Shz8perJigyoKazeiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_Shz8perJigyoKazeiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz8perJigyoKazeiDataTable = CType(MyBase.Clone,T_Shz8perJigyoKazeiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz8perJigyoKazeiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnJigyoKazeiZeiTekiyoKbn = MyBase.Columns("JigyoKazeiZeiTekiyoKbn")
            Me.columnJigyoKazei1A = MyBase.Columns("JigyoKazei1A")
            Me.columnJigyoKazei1B = MyBase.Columns("JigyoKazei1B")
            Me.columnJigyoKazei1C = MyBase.Columns("JigyoKazei1C")
            Me.columnJigyoKazei1D = MyBase.Columns("JigyoKazei1D")
            Me.columnJigyoKazei1E = MyBase.Columns("JigyoKazei1E")
            Me.columnJigyoKazei2A = MyBase.Columns("JigyoKazei2A")
            Me.columnJigyoKazei3A = MyBase.Columns("JigyoKazei3A")
            Me.columnJigyoKazei3B = MyBase.Columns("JigyoKazei3B")
            Me.columnJigyoKazei3C = MyBase.Columns("JigyoKazei3C")
            Me.columnJigyoKazei3D = MyBase.Columns("JigyoKazei3D")
            Me.columnJigyoKazei3E = MyBase.Columns("JigyoKazei3E")
            Me.columnJigyoKazei4A = MyBase.Columns("JigyoKazei4A")
            Me.columnJigyoKazei5A = MyBase.Columns("JigyoKazei5A")
            Me.columnJigyoKazei6A = MyBase.Columns("JigyoKazei6A")
            Me.columnJigyoKazei7A = MyBase.Columns("JigyoKazei7A")
            Me.columnJigyoKazei8A = MyBase.Columns("JigyoKazei8A")
            Me.columnJigyoKazei8B = MyBase.Columns("JigyoKazei8B")
            Me.columnJigyoKazei8C = MyBase.Columns("JigyoKazei8C")
            Me.columnJigyoKazei8D = MyBase.Columns("JigyoKazei8D")
            Me.columnJigyoKazei8E = MyBase.Columns("JigyoKazei8E")
            Me.columnJigyoKazei9A = MyBase.Columns("JigyoKazei9A")
            Me.columnJigyoKazei9B = MyBase.Columns("JigyoKazei9B")
            Me.columnJigyoKazei9C = MyBase.Columns("JigyoKazei9C")
            Me.columnJigyoKazei9D = MyBase.Columns("JigyoKazei9D")
            Me.columnJigyoKazei9E = MyBase.Columns("JigyoKazei9E")
            Me.columnJigyoKazei10A = MyBase.Columns("JigyoKazei10A")
            Me.columnJigyoKazei10C = MyBase.Columns("JigyoKazei10C")
            Me.columnJigyoKazei10D = MyBase.Columns("JigyoKazei10D")
            Me.columnJigyoKazei10E = MyBase.Columns("JigyoKazei10E")
            Me.columnJigyoKazei11A = MyBase.Columns("JigyoKazei11A")
            Me.columnJigyoKazei11B = MyBase.Columns("JigyoKazei11B")
            Me.columnJigyoKazei11C = MyBase.Columns("JigyoKazei11C")
            Me.columnJigyoKazei11D = MyBase.Columns("JigyoKazei11D")
            Me.columnJigyoKazei11E = MyBase.Columns("JigyoKazei11E")
            Me.columnJigyoKazei12A = MyBase.Columns("JigyoKazei12A")
            Me.columnJigyoKazei12B = MyBase.Columns("JigyoKazei12B")
            Me.columnJigyoKazei12C = MyBase.Columns("JigyoKazei12C")
            Me.columnJigyoKazei12D = MyBase.Columns("JigyoKazei12D")
            Me.columnJigyoKazei12E = MyBase.Columns("JigyoKazei12E")
            Me.columnJigyoKazei13A = MyBase.Columns("JigyoKazei13A")
            Me.columnJigyoKazei13B = MyBase.Columns("JigyoKazei13B")
            Me.columnJigyoKazei13C = MyBase.Columns("JigyoKazei13C")
            Me.columnJigyoKazei13D = MyBase.Columns("JigyoKazei13D")
            Me.columnJigyoKazei13E = MyBase.Columns("JigyoKazei13E")
            Me.columnJigyoKazei14A = MyBase.Columns("JigyoKazei14A")
            Me.columnJigyoKazei14B = MyBase.Columns("JigyoKazei14B")
            Me.columnJigyoKazei14C = MyBase.Columns("JigyoKazei14C")
            Me.columnJigyoKazei14D = MyBase.Columns("JigyoKazei14D")
            Me.columnJigyoKazei14E = MyBase.Columns("JigyoKazei14E")
            Me.columnJigyoKazei15A = MyBase.Columns("JigyoKazei15A")
            Me.columnJigyoKazei15B = MyBase.Columns("JigyoKazei15B")
            Me.columnJigyoKazei16A = MyBase.Columns("JigyoKazei16A")
            Me.columnJigyoKazei16C = MyBase.Columns("JigyoKazei16C")
            Me.columnJigyoKazei16D = MyBase.Columns("JigyoKazei16D")
            Me.columnJigyoKazei16E = MyBase.Columns("JigyoKazei16E")
            Me.columnJigyoKazei17A = MyBase.Columns("JigyoKazei17A")
            Me.columnJigyoKazei17C = MyBase.Columns("JigyoKazei17C")
            Me.columnJigyoKazei17D = MyBase.Columns("JigyoKazei17D")
            Me.columnJigyoKazei17E = MyBase.Columns("JigyoKazei17E")
            Me.columnJigyoKazei18A = MyBase.Columns("JigyoKazei18A")
            Me.columnJigyoKazei18B = MyBase.Columns("JigyoKazei18B")
            Me.columnJigyoKazei19A = MyBase.Columns("JigyoKazei19A")
            Me.columnJigyoKazei19B = MyBase.Columns("JigyoKazei19B")
            Me.columnJigyoKazei19C = MyBase.Columns("JigyoKazei19C")
            Me.columnJigyoKazei19D = MyBase.Columns("JigyoKazei19D")
            Me.columnJigyoKazei19E = MyBase.Columns("JigyoKazei19E")
            Me.columnJigyoKazei20A = MyBase.Columns("JigyoKazei20A")
            Me.columnJigyoKazei20B = MyBase.Columns("JigyoKazei20B")
            Me.columnJigyoKazei20C = MyBase.Columns("JigyoKazei20C")
            Me.columnJigyoKazei20D = MyBase.Columns("JigyoKazei20D")
            Me.columnJigyoKazei20E = MyBase.Columns("JigyoKazei20E")
            Me.columnJigyoKazei21A = MyBase.Columns("JigyoKazei21A")
            Me.columnJigyoKazei21B = MyBase.Columns("JigyoKazei21B")
            Me.columnJigyoKazei21C = MyBase.Columns("JigyoKazei21C")
            Me.columnJigyoKazei21D = MyBase.Columns("JigyoKazei21D")
            Me.columnJigyoKazei21E = MyBase.Columns("JigyoKazei21E")
            Me.columnJigyoKazei22A = MyBase.Columns("JigyoKazei22A")
            Me.columnJigyoKazei22B = MyBase.Columns("JigyoKazei22B")
            Me.columnJigyoKazei23A = MyBase.Columns("JigyoKazei23A")
            Me.columnJigyoKazei23B = MyBase.Columns("JigyoKazei23B")
            Me.columnJigyoKazei23C = MyBase.Columns("JigyoKazei23C")
            Me.columnJigyoKazei23D = MyBase.Columns("JigyoKazei23D")
            Me.columnJigyoKazei23E = MyBase.Columns("JigyoKazei23E")
            Me.columnJigyoKazei24A = MyBase.Columns("JigyoKazei24A")
            Me.columnJigyoKazei24B = MyBase.Columns("JigyoKazei24B")
            Me.columnJigyoKazeiName25 = MyBase.Columns("JigyoKazeiName25")
            Me.columnJigyoKazei25A = MyBase.Columns("JigyoKazei25A")
            Me.columnJigyoKazei25B = MyBase.Columns("JigyoKazei25B")
            Me.columnJigyoKazei25C = MyBase.Columns("JigyoKazei25C")
            Me.columnJigyoKazei25D = MyBase.Columns("JigyoKazei25D")
            Me.columnJigyoKazei25E = MyBase.Columns("JigyoKazei25E")
            Me.columnJigyoKazeiName26 = MyBase.Columns("JigyoKazeiName26")
            Me.columnJigyoKazei26A = MyBase.Columns("JigyoKazei26A")
            Me.columnJigyoKazei26B = MyBase.Columns("JigyoKazei26B")
            Me.columnJigyoKazei26C = MyBase.Columns("JigyoKazei26C")
            Me.columnJigyoKazei26D = MyBase.Columns("JigyoKazei26D")
            Me.columnJigyoKazei26E = MyBase.Columns("JigyoKazei26E")
            Me.columnJigyoKazeiName27 = MyBase.Columns("JigyoKazeiName27")
            Me.columnJigyoKazei27A = MyBase.Columns("JigyoKazei27A")
            Me.columnJigyoKazei27B = MyBase.Columns("JigyoKazei27B")
            Me.columnJigyoKazei27C = MyBase.Columns("JigyoKazei27C")
            Me.columnJigyoKazei27D = MyBase.Columns("JigyoKazei27D")
            Me.columnJigyoKazei27E = MyBase.Columns("JigyoKazei27E")
            Me.columnJigyoKazeiName28 = MyBase.Columns("JigyoKazeiName28")
            Me.columnJigyoKazei28A = MyBase.Columns("JigyoKazei28A")
            Me.columnJigyoKazei28B = MyBase.Columns("JigyoKazei28B")
            Me.columnJigyoKazei28C = MyBase.Columns("JigyoKazei28C")
            Me.columnJigyoKazei28D = MyBase.Columns("JigyoKazei28D")
            Me.columnJigyoKazei28E = MyBase.Columns("JigyoKazei28E")
            Me.columnJigyoKazeiName29 = MyBase.Columns("JigyoKazeiName29")
            Me.columnJigyoKazei29A = MyBase.Columns("JigyoKazei29A")
            Me.columnJigyoKazei29B = MyBase.Columns("JigyoKazei29B")
            Me.columnJigyoKazei29C = MyBase.Columns("JigyoKazei29C")
            Me.columnJigyoKazei29D = MyBase.Columns("JigyoKazei29D")
            Me.columnJigyoKazei29E = MyBase.Columns("JigyoKazei29E")
            Me.columnJigyoKazeiName30 = MyBase.Columns("JigyoKazeiName30")
            Me.columnJigyoKazei30A = MyBase.Columns("JigyoKazei30A")
            Me.columnJigyoKazei30B = MyBase.Columns("JigyoKazei30B")
            Me.columnJigyoKazei30C = MyBase.Columns("JigyoKazei30C")
            Me.columnJigyoKazei30D = MyBase.Columns("JigyoKazei30D")
            Me.columnJigyoKazei30E = MyBase.Columns("JigyoKazei30E")
            Me.columnJigyoKazei31A = MyBase.Columns("JigyoKazei31A")
            Me.columnJigyoKazei31B = MyBase.Columns("JigyoKazei31B")
            Me.columnJigyoKazei31C = MyBase.Columns("JigyoKazei31C")
            Me.columnJigyoKazei31D = MyBase.Columns("JigyoKazei31D")
            Me.columnJigyoKazei31E = MyBase.Columns("JigyoKazei31E")
            Me.columnJigyoKazei32A = MyBase.Columns("JigyoKazei32A")
            Me.columnJigyoKazei32B = MyBase.Columns("JigyoKazei32B")
            Me.columnJigyoKazei32C = MyBase.Columns("JigyoKazei32C")
            Me.columnJigyoKazei32D = MyBase.Columns("JigyoKazei32D")
            Me.columnJigyoKazei32E = MyBase.Columns("JigyoKazei32E")
            Me.columnJigyoKazei33A = MyBase.Columns("JigyoKazei33A")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
