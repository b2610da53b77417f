Partial Public Class ShzV272NogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272NogyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Public Property NogyoKazei5A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei5A"&"' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei6A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei6A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei6A"&"' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei7A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei7A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei7AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei7A"&"' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei8AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei8A"&"' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei8BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei8B"&"' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei8CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei8C"&"' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei9AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei9A"&"' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei9B"&"' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei9CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei9C"&"' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei10AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei10AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei10A"&"' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei10BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei10BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei10BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei10B"&"' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei10BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei10CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei10C"&"' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei11AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei11A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei11AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei11A"&"' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei11B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei11BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei11B"&"' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei11C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei11C"&"' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei12A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei12AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei12A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei12AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei12A"&"' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei12B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei12B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei12B"&"' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei12BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei12C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei12C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei12C"&"' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei12CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei13A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei13AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei13AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei13A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei13AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei13A"&"' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei13AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei13C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei13C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei13C"&"' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei13CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei14A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei14AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei14AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei14A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei14AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei14A"&"' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei14AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei14C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei14CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei14C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei14C"&"' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei14CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei15A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei15AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei15AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei15A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei15AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '"&"T_ShzV272NogyoKazei"&"' にある列 '"&"NogyoKazei15A"&"' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei15AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
