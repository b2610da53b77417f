Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR051ShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    
    Partial Public Class T_ShzVR051ShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        '割賦基準適用区分
        Public Property KappuKijunYuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KappuKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KappuKijunYuko' の値は DBNull"& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '割賦基準無効区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKappuKijunMuko() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KappuKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '割賦基準無効区分
        Public Property KappuKijunMuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KappuKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KappuKijunMuko' の値は DBNull"& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '延払基準適用区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNobebaraiKijunYuko() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '延払基準適用区分
        Public Property NobebaraiKijunYuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'NobebaraiKijunYuko' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '延払基準無効区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNobebaraiKijunMuko() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '延払基準無効区分
        Public Property NobebaraiKijunMuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'NobebaraiKijunMuko' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '工事進行基準適用区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojiShinkoKijunYuko() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '工事進行基準適用区分
        Public Property KojiShinkoKijunYuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KojiShinkoKijunYuko' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '工事進行基準無効区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojiShinkoKijunMuko() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '工事進行基準無効区分
        Public Property KojiShinkoKijunMuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KojiShinkoKijunMuko' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '現金主義会計処理適用区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkinShugiYuko() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.GenkinShugiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '現金主義会計処理適用区分
        Public Property GenkinShugiYuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.GenkinShugiYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'GenkinShugiYuko' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '現金主義会計処理無効区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkinShugiMuko() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.GenkinShugiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '現金主義会計処理無効区分
        Public Property GenkinShugiMuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.GenkinShugiMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'GenkinShugiMuko' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '特例選択届出書提出適用区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiYuko() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.TokureiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '特例選択届出書提出適用区分
        Public Property TokureiYuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.TokureiYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'TokureiYuko' の値は DBNull です"& _ 
                            "。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '特例選択届出書無効区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiMuko() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.TokureiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '特例選択届出書無効区分
        Public Property TokureiMuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.TokureiMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'TokureiMuko' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上1（金額）
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage1Kingaku() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上1（金額）
        Public Property KazeiUriage1Kingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage1Kingaku' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上1（金額区分）
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage1KingakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上1（金額区分）
        Public Property KazeiUriage1KingakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage1KingakuKbn' の値は"& _ 
                            " DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上1（率）
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage1Rate() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1RateColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上1（率）
        Public Property KazeiUriage1Rate() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage1Rate' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1RateColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上1（率区分）
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage1RateKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上1（率区分）
        Public Property KazeiUriage1RateKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage1RateKbn' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上2（金額）
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage2Kingaku() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上2（金額）
        Public Property KazeiUriage2Kingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage2Kingaku' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上2（金額区分）
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage2KingakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上2（金額区分）
        Public Property KazeiUriage2KingakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage2KingakuKbn' の値は"& _ 
                            " DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上2（率）
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage2Rate() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2RateColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上2（率）
        Public Property KazeiUriage2Rate() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage2Rate' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2RateColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上2（率区分）
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage2RateKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上2（率区分）
        Public Property KazeiUriage2RateKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage2RateKbn' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上3（金額）
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage3Kingaku() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上3（金額）
        Public Property KazeiUriage3Kingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage3Kingaku' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上3（金額区分）
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage3KingakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上3（金額区分）
        Public Property KazeiUriage3KingakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage3KingakuKbn' の値は"& _ 
                            " DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上3（率）
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage3Rate() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3RateColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上3（率）
        Public Property KazeiUriage3Rate() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage3Rate' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3RateColumn.ColumnName) = value
            End Set
        End Property
        
        '課税売上3（率区分）
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage3RateKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
