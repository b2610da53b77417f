Option Strict Off
Option Explicit On

Partial Public Class Shz10PerShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property NobebaraiKijunMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'NobebaraiKijunMuko' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojiShinkoKijunYuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojiShinkoKijunYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'KojiShinkoKijunYuko' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojiShinkoKijunMuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojiShinkoKijunMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'KojiShinkoKijunMuko' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkinShugiYuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.GenkinShugiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkinShugiYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.GenkinShugiYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'GenkinShugiYuko' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkinShugiMuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.GenkinShugiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkinShugiMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.GenkinShugiMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'GenkinShugiMuko' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiYuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.TokureiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.TokureiYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'TokureiYuko' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiMuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.TokureiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.TokureiMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'TokureiMuko' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoujoZeigakuCalc() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoujoZeigakuCalc() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'KoujoZeigakuCalc' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKijunkikanKazeiuriage() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KijunkikanKazeiuriage() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'KijunkikanKazeiuriage' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBankName() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.BankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BankName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.BankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'BankName' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBankKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.BankKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BankKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.BankKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'BankKbn' の値は DBNull です。", _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenName() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.ShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.ShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'ShitenName' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenNameKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.ShitenNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.ShitenNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'ShitenNameKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.ShitenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.ShitenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'ShitenKbn' の値は DBNull です。", _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokinName() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.YokinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.YokinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'YokinName' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKozaBango() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.KozaBangoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaBango() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.KozaBangoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'KozaBango' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKozaBangoKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.KozaBangoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaBangoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.KozaBangoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'KozaBangoKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYubinkyokuName() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.YubinkyokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YubinkyokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.YubinkyokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'YubinkyokuName' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokinNo1() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.YokinNo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinNo1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.YokinNo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'YokinNo1' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokinNo2() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.YokinNo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinNo2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.YokinNo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'YokinNo2' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiho30Jo() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho30JoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho30JoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeirishiho30Jo() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho30JoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'Zeirishiho30Jo' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho30JoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiho30JoKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho30JoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho30JoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeirishiho30JoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho30JoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'Zeirishiho30JoKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho30JoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiho33Jo2() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho33Jo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.Zeirishiho33Jo2Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
