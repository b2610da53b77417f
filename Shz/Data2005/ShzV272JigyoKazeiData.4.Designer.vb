Imports Jalnorex.Ixvorio.Framework.Library.NullReplace


Partial Public Class ShzV272JigyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272JigyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Public Property JigyoKazei19B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei19BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei19B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei19BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei19C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei19CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei19CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei19CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei19C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei19CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei20A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei20AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei20AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei20A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei20AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei20A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei20AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei20B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei20BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei20B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei20BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei20B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei20BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei20C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei20CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei20CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei20C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei20CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei20C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei20CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei21A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei21AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei21AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei21A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei21AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei21A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei21AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei21B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei21BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei21B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei21B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei21BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei21C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei21CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei21C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei21CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei21C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei21CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei22A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei22AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei22A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei22AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei22A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei22AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei22B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei22BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei22B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei22B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei22BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei23A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei23AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei23AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei23A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei23AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei23A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei23AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei23B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei23BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei23BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei23B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei23BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei23B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei23BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei23C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei23CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei23CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei23C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei23CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei23C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei23CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei24A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei24AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei24AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei24A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei24AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei24A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei24AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei24B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei24BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei24BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei24B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei24BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei24B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei24BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazeiName25() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName25Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName25() As String
            Get
                Try 
                    Return NStr(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazeiName25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei25A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei25AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei25AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei25A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei25AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei25A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei25AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei25B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei25BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei25BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei25B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei25BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei25B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei25BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei25C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei25CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei25CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei25C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei25CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei25C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei25CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazeiName26() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName26Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName26() As String
            Get
                Try 
                    Return NStr(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazeiName26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei26A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei26AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei26AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei26A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei26AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei26A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei26AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei26B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei26BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei26BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei26B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei26BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei26B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei26BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei26C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei26CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei26CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei26C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei26CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei26C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei26CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
