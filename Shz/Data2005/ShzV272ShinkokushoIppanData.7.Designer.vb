Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzV272ShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272ShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Shohizei4PKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'Shohizei4PKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei4PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei4PKingakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei4PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'Shohizei4PKingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6_3PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei6_3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei6_3PKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei6_3PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'Shohizei6_3PKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6_3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei6_3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei6_3PKingakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei6_3PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'Shohizei6_3PKingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.Shohizei6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiBlankKingaku() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiBlankKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ShohizeiBlankKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShohizei4PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei4PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizei4PKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei4PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ChihoShohizei4PKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShohizei4PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei4PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizei4PKingakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei4PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ChihoShohizei4PKingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShohizei6_3PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei6_3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizei6_3PKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei6_3PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ChihoShohizei6_3PKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShohizei6_3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei6_3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizei6_3PKingakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei6_3PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ChihoShohizei6_3PKingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizei6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShohizeiBlankKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizeiBlankKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizeiBlankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizeiBlankKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizeiBlankKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ChihoShohizeiBlankKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizeiBlankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShohizeiBlankKingaku() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizeiBlankKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizeiBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizeiBlankKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizeiBlankKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ChihoShohizeiBlankKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ChihoShohizeiBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBankName() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.BankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BankName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.BankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'BankName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBankKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.BankKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BankKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.BankKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'BankKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenName() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.ShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.ShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ShitenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.ShitenNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.ShitenNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ShitenNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.ShitenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.ShitenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'ShitenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokinName() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.YokinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.YokinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'YokinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKozaBango() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KozaBangoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaBango() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.KozaBangoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KozaBango' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKozaBangoKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KozaBangoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaBangoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.KozaBangoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KozaBangoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYubinkyokuName() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.YubinkyokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YubinkyokuName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.YubinkyokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'YubinkyokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokinNo1() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.YokinNo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinNo1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.YokinNo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'YokinNo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokinNo2() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.YokinNo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinNo2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272ShinkokushoIppan.YokinNo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'YokinNo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272ShinkokushoIppan.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
