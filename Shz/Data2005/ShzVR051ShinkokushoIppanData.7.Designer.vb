Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR051ShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051ShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiho33Jo2() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.Zeirishiho33Jo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.Zeirishiho33Jo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeirishiho33Jo2() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.Zeirishiho33Jo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'Zeirishiho33Jo2' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.Zeirishiho33Jo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiho33Jo2Kbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.Zeirishiho33Jo2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.Zeirishiho33Jo2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeirishiho33Jo2Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.Zeirishiho33Jo2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'Zeirishiho33Jo2Kbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.Zeirishiho33Jo2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRangaiUpper1() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiUpper1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUpper1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiUpper1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'RangaiUpper1' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRangaiUpper2() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiUpper2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUpper2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiUpper2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'RangaiUpper2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRangaiLower1() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiLower1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiLower1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'RangaiLower1' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRangaiLower2() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiLower2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiLower2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'RangaiLower2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFurikaeKeizokuKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.FurikaeKeizokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.FurikaeKeizokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FurikaeKeizokuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.FurikaeKeizokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'FurikaeKeizokuKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.FurikaeKeizokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKozaDoiKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.KozaDoiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.KozaDoiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaDoiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.KozaDoiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'KozaDoiKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.KozaDoiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuchiKiboKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.TsuchiKiboKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.TsuchiKiboKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsuchiKiboKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.TsuchiKiboKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'TsuchiKiboKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.TsuchiKiboKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNiwaritokureiKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.NiwaritokureiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NiwaritokureiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NiwaritokureiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.NiwaritokureiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'NiwaritokureiKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NiwaritokureiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR051ShinkokushoIppan.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'RowVersion' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'LastUpdateUserID' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzVR051ShinkokushoIppan.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'LastUpdateTime' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiYubin() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiYubinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiYubinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiYubin() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiYubinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'NozeichiYubin' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiYubinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiYubinKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiYubinKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiYubinKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiYubinKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiYubinKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'NozeichiYubinKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiYubinKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddressFurigana1() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressFurigana1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressFurigana1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddressFurigana1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressFurigana1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'NozeichiAddressFurigana1"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressFurigana1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddressFurigana2() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressFurigana2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressFurigana2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddressFurigana2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressFurigana2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'NozeichiAddressFurigana2"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressFurigana2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddressFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddressFuriganaKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoIppan' にある列 'NozeichiAddressFurigana"& _ 
                            "Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShinkokushoSofuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051ShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShinkokushoSofuKbnNull()
            Me(Me.tableT_ShzVR051ShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShokanNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051ShinkokushoIppan.ShokanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShokanNull()
            Me(Me.tableT_ShzVR051ShinkokushoIppan.ShokanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYohiNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051ShinkokushoIppan.YohiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYohiNull()
            Me(Me.tableT_ShzVR051ShinkokushoIppan.YohiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeimuShochoNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051ShinkokushoIppan.ZeimuShochoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeimuShochoNameNull()
            Me(Me.tableT_ShzVR051ShinkokushoIppan.ZeimuShochoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeimuShochoNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051ShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeimuShochoNameKbnNull()
            Me(Me.tableT_ShzVR051ShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNozeichiAddressInyoMotoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNozeichiAddressInyoMotoKbnNull()
            Me(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNozeichiAddress1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR051ShinkokushoIppan.NozeichiAddress1Column.ColumnName)
        End Function
        
    End Class
    
End Class
