Partial Public Class Shz8perJigyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perJigyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei23E() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei23E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei23E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei24A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei24AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei24AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei24A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei24AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei24A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei24AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei24B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei24BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei24BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei24B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei24BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei24B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei24BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazeiName25() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName25Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName25() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazeiName25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei25A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei25A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei25A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei25B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei25B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei25B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei25C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei25C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei25C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei25D() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei25D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei25D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei25E() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei25E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei25E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei25EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazeiName26() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName26Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName26() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazeiName26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei26A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei26A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei26A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei26B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei26B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei26B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei26C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei26C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei26C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei26D() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei26D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei26D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei26E() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei26E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei26E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei26EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazeiName27() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName27Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName27() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazeiName27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName27Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei27A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei27A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei27A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei27B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei27B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei27B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei27C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei27C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei27C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei27D() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei27D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei27D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei27E() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei27E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei27E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei27EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazeiName28() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName28Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName28() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName28Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazeiName28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei28A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
