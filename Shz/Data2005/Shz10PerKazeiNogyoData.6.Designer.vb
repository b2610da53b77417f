Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerKazeiNogyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiNogyoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei8A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei8B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei8C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei8D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8E() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei8E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei8F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8F() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei8F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei8FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei9A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei9B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei9C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei9D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9E() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei9E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei9F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9F() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei9F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei9FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei10A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei10B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei10C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei10D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10E() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei10E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei10F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10F() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei10F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei10FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei11A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei11A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei11B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei11B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei11C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei11C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei11D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei11D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei11E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei11EColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
