Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzV272ShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272ShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property KappuKijunMuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.KappuKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KappuKijunMuko' の値は DBNull です"& _ 
                            "。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNobebaraiKijunYuko() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NobebaraiKijunYuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'NobebaraiKijunYuko' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNobebaraiKijunMuko() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NobebaraiKijunMuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'NobebaraiKijunMuko' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojiShinkoKijunYuko() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojiShinkoKijunYuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KojiShinkoKijunYuko' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojiShinkoKijunMuko() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojiShinkoKijunMuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KojiShinkoKijunMuko' の値は D"& _ 
                            "BNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkinShugiYuko() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.GenkinShugiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkinShugiYuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.GenkinShugiYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'GenkinShugiYuko' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkinShugiMuko() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.GenkinShugiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkinShugiMuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.GenkinShugiMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'GenkinShugiMuko' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiYuko() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.TokureiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiYuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.TokureiYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'TokureiYuko' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiMuko() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.TokureiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiMuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.TokureiMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'TokureiMuko' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoujoZeigakuCalc() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoujoZeigakuCalc() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KoujoZeigakuCalc' の値は DBNul"& _ 
                            "l です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKijunkikanKazeiuriage() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KijunkikanKazeiuriage() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KijunkikanKazeiuriage' の値は"& _ 
                            " DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojun3PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun3PKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KazeiHyojun3PKingaku' の値は "& _ 
                            "DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojun3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun3PKingakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun3PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KazeiHyojun3PKingakuKbn' の値は"& _ 
                            " DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojun4PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun4PKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KazeiHyojun4PKingaku' の値は "& _ 
                            "DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojun4PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun4PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun4PKingakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun4PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KazeiHyojun4PKingakuKbn' の値は"& _ 
                            " DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojun6_3PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun6_3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun6_3PKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun6_3PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KazeiHyojun6_3PKingaku' の値は"& _ 
                            " DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojun6_3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun6_3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun6_3PKingakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun6_3PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KazeiHyojun6_3PKingakuKbn' の"& _ 
                            "値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojun6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojunBlankKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojunBlankKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojunBlankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojunBlankKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojunBlankKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KazeiHyojunBlankKbn' の値は"& _ 
                            " DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojunBlankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojunBlankKingaku() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojunBlankKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KazeiHyojunBlankKingaku' の値は"& _ 
                            " DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3PKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'Shohizei3PKingaku' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3PKingakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei3PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'Shohizei3PKingakuKbn' の値は "& _ 
                            "DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
    End Class
    
End Class
