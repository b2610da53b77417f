Option Strict Off
Option Explicit On

Partial Public Class Shz10PerShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Zeirishiho33Jo2() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho33Jo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'Zeirishiho33Jo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho33Jo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiho33Jo2Kbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho33Jo2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho33Jo2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeirishiho33Jo2Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho33Jo2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'Zeirishiho33Jo2Kbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho33Jo2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRangaiUpper1() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiUpper1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUpper1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiUpper1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'RangaiUpper1' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRangaiUpper2() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiUpper2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUpper2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiUpper2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'RangaiUpper2' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRangaiLower1() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiLower1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiLower1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'RangaiLower1' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRangaiLower2() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiLower2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiLower2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'RangaiLower2' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCoronaKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.CoronaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.CoronaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property CoronaKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.CoronaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'CoronaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.CoronaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokushoYoshiki2Kbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.ShinkokushoYoshiki2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.ShinkokushoYoshiki2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokushoYoshiki2Kbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.ShinkokushoYoshiki2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'ShinkokushoYoshiki2Kbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.ShinkokushoYoshiki2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFurikaeKeizokuKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.FurikaeKeizokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.FurikaeKeizokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FurikaeKeizokuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.FurikaeKeizokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'FurikaeKeizokuKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.FurikaeKeizokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKozaDoiKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.KozaDoiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KozaDoiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaDoiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.KozaDoiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'KozaDoiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KozaDoiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuchiKiboKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.TsuchiKiboKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.TsuchiKiboKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsuchiKiboKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.TsuchiKiboKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'TsuchiKiboKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.TsuchiKiboKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz10PerShinkokushoIppan.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'LastUpdateUserID' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz10PerShinkokushoIppan.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'LastUpdateTime' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShinkokushoSofuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShinkokushoSofuKbnNull()
            Me(Me.tableT_Shz10PerShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShokanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoIppan.ShokanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShokanNull()
            Me(Me.tableT_Shz10PerShinkokushoIppan.ShokanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYohiNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoIppan.YohiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYohiNull()
            Me(Me.tableT_Shz10PerShinkokushoIppan.YohiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeimuShochoNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoIppan.ZeimuShochoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeimuShochoNameNull()
            Me(Me.tableT_Shz10PerShinkokushoIppan.ZeimuShochoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeimuShochoNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeimuShochoNameKbnNull()
            Me(Me.tableT_Shz10PerShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNozeichiAddressInyoMotoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNozeichiAddressInyoMotoKbnNull()
            Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNozeichiAddress1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddress1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNozeichiAddress1Null()
            Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddress1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNozeichiAddress2Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddress2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNozeichiAddress2Null()
            Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddress2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNozeichiAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNozeichiAddressKbnNull()
            Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNozeichiTelNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoIppan.NozeichiTelColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNozeichiTelNull()
            Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiTelColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNozeichiTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoIppan.NozeichiTelKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNozeichiTelKbnNull()
            Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiTelKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYagoFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoIppan.YagoFuriganaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYagoFuriganaNull()
            Me(Me.tableT_Shz10PerShinkokushoIppan.YagoFuriganaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYagoFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYagoFuriganaKbnNull()
            Me(Me.tableT_Shz10PerShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYagoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoIppan.YagoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYagoNull()
            Me(Me.tableT_Shz10PerShinkokushoIppan.YagoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYagoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoIppan.YagoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYagoKbnNull()
            Me(Me.tableT_Shz10PerShinkokushoIppan.YagoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
