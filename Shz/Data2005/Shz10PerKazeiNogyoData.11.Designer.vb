Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerKazeiNogyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiNogyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property NogyoKazei29C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei29C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei29D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei29D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei29D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei29E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29EColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei29E() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei29E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei29F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29FColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei29F() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei29F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei30A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei30A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei30A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei30B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei30B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei30B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei30C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei30C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei30C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei30D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei30D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei30D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei30E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30EColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei30E() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei30E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei30F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30FColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei30F() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei30F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei30FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei31A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei31A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei31A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei31B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei31B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei31B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei31C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei31C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei31C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei31D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei31D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei31D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei31E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31EColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei31E() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei31E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei31F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31FColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei31F() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei31F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei31FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei32A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei32AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei32AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei32A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei32AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei32A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei32AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei33A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei33AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei33AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei33A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei33AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei33A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei33AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei34A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei34AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei34AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei34A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei34AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei34A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei34AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei35A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei35AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei35AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei35A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei35AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei35A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei35AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei36A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei36AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei36AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei36A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei36AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei36A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei36AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz10PerKazeiNogyo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
