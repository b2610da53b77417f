Partial Public Class Shz8perNogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perNogyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Public Property NogyoKazei9A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei9A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei9B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei9C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei9D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei9E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei9EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei10A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei10B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei10C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei10D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei10E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei10EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei11A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei11A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei11B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei11B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei11C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei11C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei11D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei11D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei11E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei11E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei11EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei12A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei12A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei12A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei12B() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei12B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei12B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei12C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei12C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei12C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei12D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei12D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei12D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei12E() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei12E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei12E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei12EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei13A() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei13A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei13A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei13C() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei13C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei13C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei13D() As Object
            Get
                Return Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei13D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perNogyoKazei' にある列 'NogyoKazei13D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perNogyoKazei.NogyoKazei13DColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
