Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR060KazeiFudosanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiFudosanRow
        Inherits Global.System.Data.DataRow
        
        '6(B)
        Public Property FudosanKazei6B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei6BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei6B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei6BColumn.ColumnName) = value
            End Set
        End Property
        
        '7(A)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei7A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        '7(A)
        Public Property FudosanKazei7A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei7A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        '7(C)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei7C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7CColumn.ColumnName) = value
            End Set
        End Property
        
        '7(C)
        Public Property FudosanKazei7C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei7C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7CColumn.ColumnName) = value
            End Set
        End Property
        
        '7(F)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei7F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7FColumn.ColumnName) = value
            End Set
        End Property
        
        '7(F)
        Public Property FudosanKazei7F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei7F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7FColumn.ColumnName) = value
            End Set
        End Property
        
        '7(G)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei7G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7GColumn.ColumnName) = value
            End Set
        End Property
        
        '7(G)
        Public Property FudosanKazei7G() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei7G' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7GColumn.ColumnName) = value
            End Set
        End Property
        
        '8(A)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei8A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        '8(A)
        Public Property FudosanKazei8A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei8AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei8A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        '8(B)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei8B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        '8(B)
        Public Property FudosanKazei8B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei8BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei8B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        '9(A)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei9A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        '9(A)
        Public Property FudosanKazei9A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei9AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei9A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        '9(B)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei9B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        '9(B)
        Public Property FudosanKazei9B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei9B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        '10(A)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei10A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        '10(A)
        Public Property FudosanKazei10A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei10A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        '10(B)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei10B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10BColumn.ColumnName) = value
            End Set
        End Property
        
        '10(B)
        Public Property FudosanKazei10B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei10B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10BColumn.ColumnName) = value
            End Set
        End Property
        
        '10(C)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei10C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        '10(C)
        Public Property FudosanKazei10C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei10C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        '10(F)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei10F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10FColumn.ColumnName) = value
            End Set
        End Property
        
        '10(F)
        Public Property FudosanKazei10F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei10F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10FColumn.ColumnName) = value
            End Set
        End Property
        
        '10(G)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei10G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10GColumn.ColumnName) = value
            End Set
        End Property
        
        '10(G)
        Public Property FudosanKazei10G() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei10G' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10GColumn.ColumnName) = value
            End Set
        End Property
        
        '11(A)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei11A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        '11(A)
        Public Property FudosanKazei11A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei11A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        '11(B)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei11B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        '11(B)
        Public Property FudosanKazei11B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei11B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        '11(C)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei11C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        '11(C)
        Public Property FudosanKazei11C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei11C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        '11(F)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei11F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11FColumn.ColumnName) = value
            End Set
        End Property
        
        '11(F)
        Public Property FudosanKazei11F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei11F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11FColumn.ColumnName) = value
            End Set
        End Property
        
        '11(G)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei11G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11GColumn.ColumnName) = value
            End Set
        End Property
        
        '11(G)
        Public Property FudosanKazei11G() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei11G' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11GColumn.ColumnName) = value
            End Set
        End Property
        
        '12名称
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazeiName12() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazeiName12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazeiName12Column.ColumnName) = value
            End Set
        End Property
        
        '12名称
        Public Property FudosanKazeiName12() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazeiName12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazeiName12' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazeiName12Column.ColumnName) = value
            End Set
        End Property
        
        '12(A)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei12A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
        '12(A)
        Public Property FudosanKazei12A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei12A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
        '12(B)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei12B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12BColumn.ColumnName) = value
            End Set
        End Property
        
        '12(B)
        Public Property FudosanKazei12B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei12B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12BColumn.ColumnName) = value
            End Set
        End Property
        
        '12(C)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei12C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
