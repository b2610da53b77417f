Option Strict Off
Option Explicit On

Imports System
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz8perJigyoKazeiData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz8perJigyoKazeiRow
        Inherits Global.System.Data.DataRow

        Public Property JigyoKazei7A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei7AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei7A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei7AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8AColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei8A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei8A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8BColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei8B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei8B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8CColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei8C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei8C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8D() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8DColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei8D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei8D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei8E() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8EColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8EColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei8E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei8E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei8EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9AColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9AColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei9A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei9A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9BColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9BColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei9B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei9B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9CColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9CColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei9C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei9C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9D() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9DColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9DColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei9D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei9D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei9E() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9EColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9EColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei9E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei9E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei9EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei10A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10AColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10AColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei10A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei10A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei10C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10CColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10CColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei10C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei10C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei10D() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10DColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10DColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei10D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei10D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei10E() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10EColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10EColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei10E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei10E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei10EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11AColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11AColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei11A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei11A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11BColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11BColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei11B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei11B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11CColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11CColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei11C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei11C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11D() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11DColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11DColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei11D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei11D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11E() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11EColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11EColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei11E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei11E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei11EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12AColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12AColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei12A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei12A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12BColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12BColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei12B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei12B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12CColumn.ColumnName)
            End Get
             Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12CColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei12C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei12C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12CColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
