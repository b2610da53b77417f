Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzV272JigyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272JigyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazeiName27() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName27Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName27() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazeiName27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName27Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei27A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei27AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei27AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei27A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei27AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei27A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei27AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei27B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei27BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei27BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei27B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei27BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei27B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei27BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei27C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei27CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei27CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei27C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei27CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei27C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei27CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazeiName28() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName28Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName28() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName28Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazeiName28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei28A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei28AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei28AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei28A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei28AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei28A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei28AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei28B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei28BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei28BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei28B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei28BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei28B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei28BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei28C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei28CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei28CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei28C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei28CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei28C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei28CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazeiName29() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName29Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName29() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName29Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazeiName29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName29Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei29A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei29AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei29AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei29A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei29AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei29A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei29AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei29B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei29BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei29BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei29B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei29BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei29B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei29BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei29C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei29CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei29CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei29C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei29CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei29C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei29CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazeiName30() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName30Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName30Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName30() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName30Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazeiName30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazeiName30Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei30A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei30AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei30AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei30A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei30AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei30A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei30AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei30B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei30BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei30BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei30B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei30BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei30B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei30BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei30C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei30CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei30CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei30C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei30CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei30C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei30CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei31A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei31AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei31AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei31A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei31AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei31A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei31AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei31B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei31BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei31BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei31B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei31BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei31B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei31BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei31C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei31CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei31CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei31C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei31CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei31C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei31CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei32AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei32A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei32AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei32A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei32BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei32BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei32B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei32BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei32B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei32BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei32CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei32CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei32C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei32CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei32C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei32CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei33A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei33AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei33AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
