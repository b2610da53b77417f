Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports System
Imports System.Data


Partial Public Class ShzV272JigyoKazeiData
    Inherits DataSet

    Partial Public Class T_ShzV272JigyoKazeiRow
        Inherits DataRow

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei10C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei10CColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei10C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei10CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei10C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei10CColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei11AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei11AColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei11A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei11AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei11A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei11AColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei11BColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei11B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei11BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei11B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei11BColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei11CColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei11C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei11CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei11C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei11CColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei12AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei12AColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei12A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei12AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei12A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei12AColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei12BColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei12B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei12BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei12B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei12BColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei12CColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei12C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei12CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei12C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei12CColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei13AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei13AColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei13A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei13AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei13A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei13AColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei13BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei13BColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei13B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei13BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei13B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei13BColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei13CColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei13C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei13CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei13C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei13CColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei14AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei14AColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei14A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei14AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei14A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei14AColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei14BColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei14B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei14BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei14B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei14BColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei14CColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei14C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei14CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei14C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei14CColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei15A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei15AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei15AColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei15A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei15AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei15A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei15AColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei15B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei15BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei15BColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei15B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei15BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei15B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei15BColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei16A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei16AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei16AColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei16A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei16AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei16A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei16AColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei16C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei16CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei16CColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei16C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei16CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei16C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei16CColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei17A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei17AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei17AColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei17A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei17AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei17A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei17AColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei17C() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei17CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei17CColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei17C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei17CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei17C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei17CColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei18A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei18AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei18AColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei18A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei18AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei18A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei18AColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei18B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei18BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei18BColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei18B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei18BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei18B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei18BColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei19A() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei19AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei19AColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JigyoKazei19A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei19AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'JigyoKazei19A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei19AColumn.ColumnName) = Value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei19B() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei19BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei19BColumn.ColumnName) = Value
            End Set
        End Property

    End Class

End Class
