Option Strict Off
Option Explicit On

Partial Public Class Shz10PerKazeiJigyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiJigyoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei5A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei5A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei5AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei5A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei6A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei6A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei6AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei6A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei7A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei7A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei7AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei7A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei8A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei8A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei8B() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei8B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei8C() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei8C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei8D() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei8D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei8E() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei8E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei8F() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei8F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei9A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei9A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei9B() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei9B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei9C() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei9C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei9D() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei9D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei9E() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei9E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei9F() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei9F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei10A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei10A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei10A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei10C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei10C() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei10C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei10D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei10D() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei10D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei10E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei10E() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei10E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei10F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei10F() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei10F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei11A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei11A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei11B() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei11B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
