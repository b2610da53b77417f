Option Strict Off
Option Explicit On

Partial Public Class ShzVR051ShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051ShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''売上（収入）金額３の割合区分
        '''</summary>
        Public Property KazeiUriage3RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage3RateKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage4Kingaku() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''売上（収入）金額４
        '''</summary>
        Public Property KazeiUriage4Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage4Kingaku' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage4KingakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''売上（収入）金額４はないする場合は1をセット
        '''</summary>
        Public Property KazeiUriage4KingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage4KingakuKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage4Rate() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4RateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''売上（収入）金額４の割合
        '''</summary>
        Public Property KazeiUriage4Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage4Rate' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4RateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage4RateKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''売上（収入）金額４の割合はないする場合は1をセット
        '''</summary>
        Public Property KazeiUriage4RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage4RateKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage5Kingaku() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''売上（収入）金額５
        '''</summary>
        Public Property KazeiUriage5Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage5Kingaku' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage5KingakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''売上（収入）金額５はないする場合は1をセット
        '''</summary>
        Public Property KazeiUriage5KingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage5KingakuKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage5Rate() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5RateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''売上（収入）金額５の割合
        '''</summary>
        Public Property KazeiUriage5Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage5Rate' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5RateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage5RateKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''売上（収入）金額５の割合はないする場合は1をセット
        '''</summary>
        Public Property KazeiUriage5RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage5RateKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage6Kingaku() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''売上（収入）金額６
        '''</summary>
        Public Property KazeiUriage6Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage6Kingaku' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage6KingakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''売上（収入）金額６はないする場合は1をセット
        '''</summary>
        Public Property KazeiUriage6KingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage6KingakuKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage6Rate() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6RateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''売上（収入）金額６の割合
        '''</summary>
        Public Property KazeiUriage6Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage6Rate' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6RateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage6RateKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''売上（収入）金額６の割合はないする場合は1をセット
        '''</summary>
        Public Property KazeiUriage6RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KazeiUriage6RateKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KazeiUriage6RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureitekiyoYuko() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.TokureitekiyoYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.TokureitekiyoYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''特例適用に係る届出書提出の有無（有の場合は1をセット）
        '''</summary>
        Public Property TokureitekiyoYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.TokureitekiyoYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'TokureitekiyoYuko' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.TokureitekiyoYukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureitekiyoMuko() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.TokureitekiyoMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.TokureitekiyoMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''特例適用に係る届出書提出の有無（無い場合は1をセット）
        '''</summary>
        Public Property TokureitekiyoMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.TokureitekiyoMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'TokureitekiyoMuko' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.TokureitekiyoMukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBankName() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.BankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''入金予定口座　銀行名等
        '''</summary>
        Public Property BankName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.BankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'BankName' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBankKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.BankKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''入金予定口座　銀行区分
        '''</summary>
        Public Property BankKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.BankKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'BankKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenName() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.ShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''入金予定口座　支店名等
        '''</summary>
        Public Property ShitenName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.ShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'ShitenName' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.ShitenNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''入金予定口座　支店名等があった場合は1をセット
        '''</summary>
        Public Property ShitenNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.ShitenNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'ShitenNameKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.ShitenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''入金予定口座　支店区分
        '''</summary>
        Public Property ShitenKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.ShitenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'ShitenKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokinName() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.YokinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''入金予定口座　預金の種類等
        '''</summary>
        Public Property YokinName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.YokinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'YokinName' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKozaBango() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KozaBangoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''入金予定口座　口座番号等
        '''</summary>
        Public Property KozaBango() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.KozaBangoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KozaBango' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
