Partial Public Class Shz8perFudosanKazeiData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz8perFudosanKazeiRow
        Inherits Global.System.Data.DataRow

        Public Property FudosanKazei1C() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei1D() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1DColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei1D() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei1D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei1E() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1EColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei1E() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei1E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei1EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2A() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2AColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei2A() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei2A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2B() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2BColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei2B() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei2B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2C() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2CColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei2C() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei2C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2D() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2DColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei2D() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei2D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei2E() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2EColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei2E() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei2E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei2EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazeiName3() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazeiName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazeiName3Column.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazeiName3() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazeiName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazeiName3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazeiName3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3A() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3AColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei3A() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei3A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3B() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3BColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei3B() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei3B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3C() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3CColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei3C() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei3C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3D() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3DColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei3D() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei3D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3E() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3EColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei3E() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei3E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei3EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4A() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4AColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei4A() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei4A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4B() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4BColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei4B() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei4B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4C() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4CColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei4C() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei4C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4D() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4DColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei4D() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei4D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4E() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4EColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei4E() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei4E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei4EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5A() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5AColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei5A() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei5A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5B() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5BColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei5B() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei5B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5C() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5CColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei5C() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei5C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5D() As Object
            Get
                Return Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5DColumn.ColumnName) = value
            End Set
        End Property

        Public Property FudosanKazei5D() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perFudosanKazei' にある列 'FudosanKazei5D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFudosanKazei.FudosanKazei5DColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
