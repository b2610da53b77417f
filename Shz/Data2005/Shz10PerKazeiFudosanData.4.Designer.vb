Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerKazeiFudosanData
    Inherits DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Shz10PerKazeiFudosanRow
        Inherits DataRow

        Public Property FudosanKazei8B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei8BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei8B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei8BColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei9A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei9AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei9AColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei9A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei9AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei9A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei9AColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei9B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei9BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei9BColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei9B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei9BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei9B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei9BColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei10A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10AColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei10A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei10A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10AColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei10B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10BColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei10B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei10B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10BColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei10C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10CColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei10C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei10C' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10CColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei10D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10DColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei10D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei10D' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10DColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei10E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10EColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10EColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei10E() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10EColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei10E' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10EColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei10F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10FColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei10F() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10FColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei10F' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei10FColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei11A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11AColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei11A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei11A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11AColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei11B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11BColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei11B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei11B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11BColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei11C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11CColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei11C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei11C' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11CColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei11D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11DColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei11D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei11D' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11DColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei11E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11EColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11EColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei11E() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11EColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei11E' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11EColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei11F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11FColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei11F() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11FColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei11F' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei11FColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazeiName12() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazeiName12Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazeiName12Column.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazeiName12() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazeiName12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazeiName12' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazeiName12Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei12A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12AColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei12A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei12A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12AColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei12B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12BColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei12B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei12B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12BColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei12C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12CColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei12C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei12C' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12CColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei12D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12DColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei12D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12DColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei12D' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12DColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei12E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12EColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12EColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei12E() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12EColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei12E' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12EColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei12F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12FColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei12F() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12FColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei12F' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei12FColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei13A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13AColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
