Option Strict Off
Option Explicit On

Partial Public Class Shz10PerShinkokushoKaniData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz10PerShinkokushoKaniRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKappuKijunMuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KappuKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property KappuKijunMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KappuKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KappuKijunMuko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNobebaraiKijunYuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NobebaraiKijunYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'NobebaraiKijunYuko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNobebaraiKijunMuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NobebaraiKijunMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'NobebaraiKijunMuko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojiShinkoKijunYuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property KojiShinkoKijunYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KojiShinkoKijunYuko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojiShinkoKijunMuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property KojiShinkoKijunMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KojiShinkoKijunMuko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkinShugiYuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.GenkinShugiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property GenkinShugiYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.GenkinShugiYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'GenkinShugiYuko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkinShugiMuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.GenkinShugiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property GenkinShugiMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.GenkinShugiMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'GenkinShugiMuko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiYuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.TokureiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokureiYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.TokureiYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'TokureiYuko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiMuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.TokureiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokureiMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.TokureiMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'TokureiMuko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage1Kingaku() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriage1Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage1Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage1KingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriage1KingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage1KingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage1Rate() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1RateColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriage1Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage1Rate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1RateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage1RateKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriage1RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage1RateKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage2Kingaku() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriage2Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage2Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage2KingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriage2KingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage2KingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage2Rate() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2RateColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriage2Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage2Rate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2RateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage2RateKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriage2RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage2RateKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage3Kingaku() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriage3Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage3Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage3KingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriage3KingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage3KingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage3Rate() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3RateColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriage3Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage3Rate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3RateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage3RateKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriage3RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage3RateKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage4Kingaku() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
