Option Strict Off
Option Explicit On

Partial Public Class Shz6ShuShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz6ShuShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage3Rate() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage3Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage3Rate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3RateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage3RateKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage3RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage3RateKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage4Kingaku() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage4Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage4Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage4KingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage4KingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage4KingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage4Rate() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage4Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage4Rate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4RateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage4RateKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage4RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage4RateKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage5Kingaku() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage5Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage5Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage5KingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage5KingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage5KingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage5Rate() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage5Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage5Rate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5RateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage5RateKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage5RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage5RateKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage6Kingaku() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage6Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage6Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage6KingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage6KingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage6KingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage6Rate() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage6Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage6Rate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6RateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage6RateKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage6RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiUriage6RateKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureitekiyoYuko() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.TokureitekiyoYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.TokureitekiyoYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureitekiyoYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.TokureitekiyoYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'TokureitekiyoYuko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.TokureitekiyoYukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureitekiyoMuko() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.TokureitekiyoMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.TokureitekiyoMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureitekiyoMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.TokureitekiyoMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'TokureitekiyoMuko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.TokureitekiyoMukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojun3PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun3PKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiHyojun3PKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojun3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun3PKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun3PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiHyojun3PKingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojun4PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun4PKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiHyojun4PKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojun4PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun4PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun4PKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun4PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiHyojun4PKingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojun6_3PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun6_3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun6_3PKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun6_3PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiHyojun6_3PKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
