Partial Public Class Shz6ShuShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz6ShuShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property KaniKingaku25() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku25Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku25Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku26() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku26Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku26() As Decimal
            Get
                Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku26Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku26Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKappuKijunYuko() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KappuKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KappuKijunYuko() As Boolean
            Get
                Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KappuKijunYukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KappuKijunYuko' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKappuKijunMuko() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KappuKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KappuKijunMuko() As Boolean
            Get
                Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KappuKijunMukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KappuKijunMuko' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNobebaraiKijunYuko() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NobebaraiKijunYuko() As Boolean
            Get
                Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'NobebaraiKijunYuko' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNobebaraiKijunMuko() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NobebaraiKijunMuko() As Boolean
            Get
                Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'NobebaraiKijunMuko' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojiShinkoKijunYuko() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojiShinkoKijunYuko() As Boolean
            Get
                Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KojiShinkoKijunYuko' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojiShinkoKijunMuko() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojiShinkoKijunMuko() As Boolean
            Get
                Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KojiShinkoKijunMuko' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkinShugiYuko() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.GenkinShugiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkinShugiYuko() As Boolean
            Get
                Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.GenkinShugiYukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'GenkinShugiYuko' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkinShugiMuko() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.GenkinShugiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkinShugiMuko() As Boolean
            Get
                Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.GenkinShugiMukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'GenkinShugiMuko' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiYuko() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.TokureiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiYuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.TokureiYukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'TokureiYuko' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiMuko() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.TokureiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiMuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.TokureiMukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'TokureiMuko' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage1Kingaku() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage1Kingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage1Kingaku' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage1KingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage1KingakuKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage1KingakuKbn' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage1Rate() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage1Rate() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1RateColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage1Rate' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1RateColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage1RateKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage1RateKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage1RateKbn' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage2Kingaku() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage2Kingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage2Kingaku' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage2KingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage2KingakuKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage2KingakuKbn' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage2Rate() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage2Rate() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2RateColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage2Rate' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2RateColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage2RateKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage2RateKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage2RateKbn' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage3Kingaku() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage3Kingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage3Kingaku' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage3KingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage3KingakuKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage3KingakuKbn' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
