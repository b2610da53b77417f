Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Shz10PerShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property YubinkyokuName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.YubinkyokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'YubinkyokuName' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokinNo1() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.YokinNo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinNo1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.YokinNo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'YokinNo1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokinNo2() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.YokinNo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinNo2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.YokinNo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'YokinNo2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiho30Jo() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho30JoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho30JoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeirishiho30Jo() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho30JoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'Zeirishiho30Jo' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho30JoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiho30JoKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho30JoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho30JoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeirishiho30JoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho30JoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'Zeirishiho30JoKbn' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho30JoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiho33Jo2() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho33Jo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho33Jo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeirishiho33Jo2() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho33Jo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'Zeirishiho33Jo2' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho33Jo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiho33Jo2Kbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho33Jo2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho33Jo2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeirishiho33Jo2Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho33Jo2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'Zeirishiho33Jo2Kbn' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.Zeirishiho33Jo2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRangaiUpper1() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.RangaiUpper1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUpper1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.RangaiUpper1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'RangaiUpper1' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRangaiUpper2() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.RangaiUpper2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUpper2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.RangaiUpper2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'RangaiUpper2' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRangaiLower1() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.RangaiLower1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.RangaiLower1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'RangaiLower1' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRangaiLower2() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.RangaiLower2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.RangaiLower2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'RangaiLower2' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCoronaKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.CoronaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.CoronaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property CoronaKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.CoronaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'CoronaKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.CoronaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokushoYoshiki2Kbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.ShinkokushoYoshiki2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ShinkokushoYoshiki2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokushoYoshiki2Kbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.ShinkokushoYoshiki2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'ShinkokushoYoshiki2Kbn'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ShinkokushoYoshiki2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFurikaeKeizokuKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.FurikaeKeizokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.FurikaeKeizokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FurikaeKeizokuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.FurikaeKeizokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'FurikaeKeizokuKbn' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.FurikaeKeizokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKozaDoiKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KozaDoiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KozaDoiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaDoiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KozaDoiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KozaDoiKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KozaDoiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuchiKiboKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.TsuchiKiboKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.TsuchiKiboKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsuchiKiboKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.TsuchiKiboKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'TsuchiKiboKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.TsuchiKiboKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz10PerShinkokushoKani.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'RowVersion' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'LastUpdateUserID' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz10PerShinkokushoKani.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'LastUpdateTime' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShinkokushoSofuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShinkokushoSofuKbnNull()
            Me(Me.tableT_Shz10PerShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShokanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.ShokanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShokanNull()
            Me(Me.tableT_Shz10PerShinkokushoKani.ShokanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYohiNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.YohiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYohiNull()
            Me(Me.tableT_Shz10PerShinkokushoKani.YohiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeimuShochoNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.ZeimuShochoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeimuShochoNameNull()
            Me(Me.tableT_Shz10PerShinkokushoKani.ZeimuShochoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeimuShochoNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeimuShochoNameKbnNull()
            Me(Me.tableT_Shz10PerShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNozeichiAddressInyoMotoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNozeichiAddressInyoMotoKbnNull()
            Me(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNozeichiAddress1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerShinkokushoKani.NozeichiAddress1Column.ColumnName)
        End Function
        
    End Class
    
End Class
