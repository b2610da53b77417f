Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerKazeiNogyoData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz10PerKazeiNogyoRow
        Inherits Global.System.Data.DataRow

        Public Property NogyoKazei21B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei21B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei21C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei21C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei21C' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei21D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei21D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei21D' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei21E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21EColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21EColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei21E() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei21E' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei21F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21FColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei21F() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei21F' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei21FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei22A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei22A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei22A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei22B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei22B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei22B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei22C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei22C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei22C' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei22D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei22D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei22D' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei22E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22EColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22EColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei22E() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei22E' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei22F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22FColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei22F() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei22F' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei22FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei23A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei23AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei23AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei23A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei23AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei23A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei23AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei23B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei23BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei23BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei23B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei23BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei23B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei23BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei24A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei24A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei24A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei24B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei24B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei24B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei24C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei24C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei24C' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei24D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei24D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei24D' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei24E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24EColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24EColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei24E() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei24E' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei24F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24FColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei24F() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei24F' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei24FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei25A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei25A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei25A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei25B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei25B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei25B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei25C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei25C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei25C' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoKazei25D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25DColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
