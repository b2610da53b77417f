Partial Public Class ShzV272ShinkokushoIppanData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_ShzV272ShinkokushoIppanRow
        Inherits Global.System.Data.DataRow

        Public Property IppanKingaku10() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku10Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku11() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku11Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku11Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku11() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku11' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku11Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku12() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku12Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku12Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku12() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku12' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku12Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku13() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku13Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku13Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku13() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku13' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku13Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku14() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku14Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku14Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku14() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku14' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku14Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku15() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku15Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku15Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku15() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku15' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku15Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku15Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku15Kbn() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku15Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku16() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku16Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku16Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku16() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku16' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku16Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku16Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku16Kbn() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku16Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku17() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku17Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku17Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku17() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku17' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku17Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku17Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku17KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku17KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku17Kbn() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku17KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku17Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku17KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku18() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku18Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku18Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku18() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku18' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku18Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku18Kbn() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku18KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku18KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku18Kbn() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku18KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku18Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku18KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku19() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku19Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku19Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku19() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku19' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku19Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku20() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku20Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku20Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku20() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku20' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku20Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku21() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku21Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku21Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku21() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku21' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku21Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku22() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku22Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku22Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku22() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku22' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku22Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku23() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku23Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku23Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku23() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku23' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku23Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku24() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku24Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku24Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku24() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku24' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku24Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku25() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku25Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku25Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku25() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku25' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku25Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIppanKingaku26() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku26Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku26Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku26() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'IppanKingaku26' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzV272ShinkokushoIppan.IppanKingaku26Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKappuKijunYuko() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KappuKijunYukoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property KappuKijunYuko() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272ShinkokushoIppan.KappuKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272ShinkokushoIppan' にある列 'KappuKijunYuko' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzV272ShinkokushoIppan.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKappuKijunMuko() As Object
            Get
                Return Me(Me.tableT_ShzV272ShinkokushoIppan.KappuKijunMukoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzV272ShinkokushoIppan.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
