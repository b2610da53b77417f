Partial Public Class ShzVR051ShinkokushoKaniData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_ShzVR051ShinkokushoKaniRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDaihyoshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaFuriganaKbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'DaihyoshaFuriganaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDaihyoshaName() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaName() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'DaihyoshaName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDaihyoshaNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaNameKbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'DaihyoshaNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_ShzVR051ShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFromKazeiKikan() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.FromKazeiKikanColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property FromKazeiKikan() As Date
            Get
                Try
                    Return CType(Me(Me.tableT_ShzVR051ShinkokushoKani.FromKazeiKikanColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'FromKazeiKikan' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableT_ShzVR051ShinkokushoKani.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NToKazeiKikan() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.ToKazeiKikanColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property ToKazeiKikan() As Date
            Get
                Try
                    Return CType(Me(Me.tableT_ShzVR051ShinkokushoKani.ToKazeiKikanColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'ToKazeiKikan' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableT_ShzVR051ShinkokushoKani.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShinkokushoKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.ShinkokushoKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.ShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShinkokushoKbn() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR051ShinkokushoKani.ShinkokushoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'ShinkokushoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableT_ShzVR051ShinkokushoKani.ShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFromChukanShinkokuKikan() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property FromChukanShinkokuKikan() As Date
            Get
                Try
                    Return CType(Me(Me.tableT_ShzVR051ShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'FromChukanShinkokuKikan' の値は DBN" & _
                            "ull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableT_ShzVR051ShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NToChukanShinkokuKikan() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property ToChukanShinkokuKikan() As Date
            Get
                Try
                    Return CType(Me(Me.tableT_ShzVR051ShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'ToChukanShinkokuKikan' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableT_ShzVR051ShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaniKingaku1() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku1Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku1Column.ColumnName) = value
            End Set
        End Property

        Public Property KaniKingaku1() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaniKingaku1Kbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku1KbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KaniKingaku1Kbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaniKingaku2() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku2Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property KaniKingaku2() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaniKingaku2Kbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku2KbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KaniKingaku2Kbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku2Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaniKingaku3() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku3Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property KaniKingaku3() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaniKingaku3Kbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku3KbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku3KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KaniKingaku3Kbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku3KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku3Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku3KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaniKingaku4() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku4Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property KaniKingaku4() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaniKingaku4Kbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku4KbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KaniKingaku4Kbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku4KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku4Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaniKingaku5() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku5Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property KaniKingaku5() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaniKingaku5Kbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku5KbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KaniKingaku5Kbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku5KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku5Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaniKingaku6() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku6Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property KaniKingaku6() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku6Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaniKingaku6Kbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku6KbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku6KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KaniKingaku6Kbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku6KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku6Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku6KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaniKingaku7() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku7Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property KaniKingaku7() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku7Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaniKingaku8() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku8Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property KaniKingaku8() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku8Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
