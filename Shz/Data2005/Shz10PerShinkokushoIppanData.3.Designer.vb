Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerShinkokushoIppanData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz10PerShinkokushoIppanRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.JimushoIDColumn.ColumnName)), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz10PerShinkokushoIppan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                Return CType(NullReplace.NInt(Me(Me.tableT_Shz10PerShinkokushoIppan.NaibuIDColumn.ColumnName)), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableT_Shz10PerShinkokushoIppan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShinkokushoSofuKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShinkokushoSofuKbn() As Boolean
            Get
                Try
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'ShinkokushoSofuKbn' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz10PerShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShokan() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.ShokanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.ShokanColumn.ColumnName) = value
            End Set
        End Property

        Public Property Shokan() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.ShokanColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'Shokan' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz10PerShinkokushoIppan.ShokanColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYohi() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.YohiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.YohiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Yohi() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.YohiColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'Yohi' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz10PerShinkokushoIppan.YohiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZeimuShochoName() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.ZeimuShochoNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.ZeimuShochoNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZeimuShochoName() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.ZeimuShochoNameColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'ZeimuShochoName' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz10PerShinkokushoIppan.ZeimuShochoNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZeimuShochoNameKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZeimuShochoNameKbn() As Boolean
            Get
                Try
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'ZeimuShochoNameKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz10PerShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNozeichiAddressInyoMotoKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NozeichiAddressInyoMotoKbn() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'NozeichiAddressInyoMotoKbn' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNozeichiAddress1() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddress1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property

        Public Property NozeichiAddress1() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddress1Column.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'NozeichiAddress1' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNozeichiAddress2() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddress2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property

        Public Property NozeichiAddress2() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddress2Column.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'NozeichiAddress2' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNozeichiAddressKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NozeichiAddressKbn() As Boolean
            Get
                Try
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'NozeichiAddressKbn' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNozeichiTel() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiTelColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property

        Public Property NozeichiTel() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiTelColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'NozeichiTel' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNozeichiTelKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiTelKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NozeichiTelKbn() As Boolean
            Get
                Try
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiTelKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'NozeichiTelKbn' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz10PerShinkokushoIppan.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYagoFurigana() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.YagoFuriganaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property

        Public Property YagoFurigana() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.YagoFuriganaColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'YagoFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz10PerShinkokushoIppan.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYagoFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property YagoFuriganaKbn() As Boolean
            Get
                Try
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'YagoFuriganaKbn' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz10PerShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYago() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.YagoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.YagoColumn.ColumnName) = value
            End Set
        End Property

        Public Property Yago() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.YagoColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'Yago' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz10PerShinkokushoIppan.YagoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYagoKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.YagoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.YagoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property YagoKbn() As Boolean
            Get
                Try
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.YagoKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'YagoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz10PerShinkokushoIppan.YagoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDaihyoshaFurigana() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaFurigana() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'DaihyoshaFurigana' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDaihyoshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaFuriganaKbn() As Boolean
            Get
                Try
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'DaihyoshaFuriganaKbn' の値は DBN" & _
                            "ull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDaihyoshaName() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaName() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaNameColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'DaihyoshaName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDaihyoshaNameKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaNameKbn() As Boolean
            Get
                Try
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'DaihyoshaNameKbn' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz10PerShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFromKazeiKikan() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.FromKazeiKikanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property FromKazeiKikan() As Date
            Get
                Try
                    Return CType(Me(Me.tableT_Shz10PerShinkokushoIppan.FromKazeiKikanColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'FromKazeiKikan' の値は DBNull です" & _
                            "。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableT_Shz10PerShinkokushoIppan.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NToKazeiKikan() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.ToKazeiKikanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerShinkokushoIppan.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
