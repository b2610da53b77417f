Option Strict Off
Option Explicit On

Partial Public Class ShzV272NogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272NogyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Public Property NogyoKazei24C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei24CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei24C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei24CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei25A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei25AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei25AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei25A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei25AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei25A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei25AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei25B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei25BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei25BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei25B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei25BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei25B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei25BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei25C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei25CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei25CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei25C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei25CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei25C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei25CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei26A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei26AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei26AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei26A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei26AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei26A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei26AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei26B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei26BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei26BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei26B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei26BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei26B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei26BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiName27() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiName27Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiName27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiName27() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiName27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazeiName27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiName27Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei27A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei27AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei27AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei27A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei27AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei27A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei27AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei27B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei27BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei27BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei27B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei27BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei27B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei27BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei27C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei27CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei27CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei27C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei27CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei27C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei27CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiName28() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiName28Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiName28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiName28() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiName28Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazeiName28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiName28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei28A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei28AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei28AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei28A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei28AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei28A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei28AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei28B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei28BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei28BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei28B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei28BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei28B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei28BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei28C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei28CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei28CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei28C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei28CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei28C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei28CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiName29() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiName29Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiName29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiName29() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiName29Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazeiName29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazeiName29Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei29A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei29AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei29AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei29A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei29AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei29A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei29AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei29B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei29BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei29BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei29B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei29BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei29B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei29BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei29C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei29CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei29CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei29C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei29CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei29C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei29CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei30A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei30AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei30AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei30A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei30AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei30A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei30AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei30B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei30BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei30BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei30B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei30BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei30B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei30BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei30C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei30CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei30CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei30C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei30CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei30C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei30CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei31A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei31AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei31AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei31A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei31AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei31A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei31AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei31B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei31BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei31BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei31B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei31BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei31B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei31BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
