Option Strict Off
Option Explicit On

Partial Public Class ShzVR060KazeiJigyoData
Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiJigyoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei5A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei5A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei5A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei6A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei6A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei6A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei7A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei7A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei7AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei7A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei8A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei8A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei8B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei8B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei8C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei8C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8FColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei8F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei8F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8GColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei8G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei8G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei8GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei9A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei9A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei9B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei9B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei9C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei9C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9FColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei9F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei9F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9GColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei9G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei9G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei9GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei10A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei10A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei10A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei10C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10CColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei10C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei10C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei10F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10FColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei10F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei10F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei10G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10GColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei10G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei10G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei10GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11AColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei11A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei11A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11BColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei11B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei11B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11CColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei11C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei11C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11FColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei11F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei11F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11GColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoKazei11G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei11G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei11GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
