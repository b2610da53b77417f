Partial Public Class Shz6ShuShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz6ShuShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Shz6ShuShinkokushoKani As T_Shz6ShuShinkokushoKaniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojun6_3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun6_3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun6_3PKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun6_3PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KazeiHyojun6_3PKingakuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3PKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei3PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'Shohizei3PKingaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3PKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei3PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'Shohizei3PKingakuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei4PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei4PKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei4PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'Shohizei4PKingaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei4PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei4PKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei4PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'Shohizei4PKingakuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6_3PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei6_3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei6_3PKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei6_3PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'Shohizei6_3PKingaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6_3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei6_3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei6_3PKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei6_3PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'Shohizei6_3PKingakuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShohizei4PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei4PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizei4PKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei4PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'ChihoShohizei4PKingaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShohizei4PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei4PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizei4PKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei4PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'ChihoShohizei4PKingakuKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShohizei6_3PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei6_3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizei6_3PKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei6_3PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'ChihoShohizei6_3PKingaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShohizei6_3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei6_3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizei6_3PKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei6_3PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'ChihoShohizei6_3PKingakuKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBankName() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.BankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BankName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.BankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'BankName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBankKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.BankKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BankKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.BankKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'BankKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenName() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.ShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.ShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'ShitenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenNameKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.ShitenNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.ShitenNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'ShitenNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.ShitenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.ShitenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'ShitenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokinName() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.YokinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.YokinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'YokinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKozaBango() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KozaBangoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaBango() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.KozaBangoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KozaBango' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKozaBangoKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KozaBangoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaBangoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KozaBangoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KozaBangoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYubinkyokuName() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.YubinkyokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YubinkyokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.YubinkyokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'YubinkyokuName' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokinNo1() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.YokinNo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinNo1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.YokinNo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'YokinNo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokinNo2() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.YokinNo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
