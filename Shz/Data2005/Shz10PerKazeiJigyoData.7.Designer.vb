Partial Public Class Shz10PerKazeiJigyoData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz10PerKazeiJigyoRow
        Inherits Global.System.Data.DataRow

        Public Property JigyoKazei20C() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20CColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei20C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei20D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20DColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei20D() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20DColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei20D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei20E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20EColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei20E() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20EColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei20E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei20F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20FColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei20F() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20FColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei20F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei21A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21AColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei21A() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21AColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei21A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei21B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21BColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei21B() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21BColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei21B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei21C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21CColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei21C() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21CColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei21C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei21D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21DColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei21D() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21DColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei21D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei21E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21EColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei21E() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21EColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei21E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei21F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21FColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei21F() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21FColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei21F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei22A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei22AColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei22A() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei22AColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei22A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei22AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei22B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei22BColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei22B() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei22BColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei22B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei22BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei23A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23AColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei23A() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23AColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei23A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei23B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23BColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei23B() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23BColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei23B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei23C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23CColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei23C() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23CColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei23C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei23D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23DColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei23D() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23DColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei23D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei23E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23EColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei23E() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23EColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei23E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei23F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23FColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei23F() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23FColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei23F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei24A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei24AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei24AColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei24A() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei24AColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei24A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei24AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei24B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei24BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei24BColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei24B() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei24BColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei24B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei24BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazeiName25() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazeiName25Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazeiName25Column.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazeiName25() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazeiName25Column.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazeiName25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazeiName25Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei25A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei25AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei25AColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoKazei25A() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei25AColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei25A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei25AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoKazei25B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei25BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei25BColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
