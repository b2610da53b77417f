Option Explicit On
Option Infer On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz8perShinkokushoKaniData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz8perShinkokushoKaniRow
        Inherits Global.System.Data.DataRow

        Private tableT_Shz8perShinkokushoKani As T_Shz8perShinkokushoKaniDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            tableT_Shz8perShinkokushoKani = CType(Me.Table, T_Shz8perShinkokushoKaniDataTable)
        End Sub

        Public Property NJimushoID() As Object
            Get
                Return Me(tableT_Shz8perShinkokushoKani.JimushoIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                Return _
                    CType(NStr(Me(tableT_Shz8perShinkokushoKani.JimushoIDColumn.
                                      ColumnName)), String)
            End Get
            Set(value As String)
                Me(tableT_Shz8perShinkokushoKani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNaibuID() As Object
            Get
                Return Me(tableT_Shz8perShinkokushoKani.NaibuIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                Return _
                    CType(NInt(Me(tableT_Shz8perShinkokushoKani.NaibuIDColumn.
                                      ColumnName)), Integer)
            End Get
            Set(value As Integer)
                Me(tableT_Shz8perShinkokushoKani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShinkokushoSofuKbn() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShinkokushoSofuKbn() As Boolean
            Get
                Try
                    Return CType(NBool(Me(tableT_Shz8perShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(tableT_Shz8perShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShokan() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.ShokanColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.ShokanColumn.ColumnName) = value
            End Set
        End Property

        Public Property Shokan() As String
            Get
                Try
                    Return CType(NStr(Me(tableT_Shz8perShinkokushoKani.ShokanColumn.
                        ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(tableT_Shz8perShinkokushoKani.ShokanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NYohi() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.YohiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.YohiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Yohi() As String
            Get
                Try
                    Return CType(NStr(Me(tableT_Shz8perShinkokushoKani.YohiColumn.
                        ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(tableT_Shz8perShinkokushoKani.YohiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZeimuShochoName() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.ZeimuShochoNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.ZeimuShochoNameColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property ZeimuShochoName() As String

            Get
                Try
                    Return CType(NStr(Me(tableT_Shz8perShinkokushoKani.ZeimuShochoNameColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(tableT_Shz8perShinkokushoKani.ZeimuShochoNameColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property NZeimuShochoNameKbn() As Object

            Get
                Return _
                    Me(tableT_Shz8perShinkokushoKani.ZeimuShochoNameKbnColumn.
                           ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property ZeimuShochoNameKbn() As Boolean
            Get
                Try
                    Return CType(NBool(Me(tableT_Shz8perShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(tableT_Shz8perShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property NNozeichiAddressInyoMotoKbn() As Object

            Get
                Return _
                    Me(tableT_Shz8perShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.
                           ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property NozeichiAddressInyoMotoKbn() As String

            Get
                Try
                    Return _
                        CType(
                            NStr(Me(tableT_Shz8perShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(tableT_Shz8perShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property NNozeichiAddress1() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.NozeichiAddress1Column.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.NozeichiAddress1Column.ColumnName) =
                    value
            End Set
        End Property

        Public Property NozeichiAddress1() As String

            Get
                Try
                    Return CType(NStr(Me(tableT_Shz8perShinkokushoKani.NozeichiAddress1Column.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(tableT_Shz8perShinkokushoKani.NozeichiAddress1Column.ColumnName) =
                    value
            End Set
        End Property

        Public Property NNozeichiAddress2() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.NozeichiAddress2Column.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.NozeichiAddress2Column.ColumnName) =
                    value
            End Set
        End Property

        Public Property NozeichiAddress2() As String

            Get
                Try
                    Return CType(NStr(Me(tableT_Shz8perShinkokushoKani.NozeichiAddress2Column.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(tableT_Shz8perShinkokushoKani.NozeichiAddress2Column.ColumnName) =
                    value
            End Set
        End Property

        Public Property NNozeichiAddressKbn() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.NozeichiAddressKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.NozeichiAddressKbnColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property NozeichiAddressKbn() As Boolean
            Get
                Try
                    Return CType(NBool(Me(tableT_Shz8perShinkokushoKani.NozeichiAddressKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(tableT_Shz8perShinkokushoKani.NozeichiAddressKbnColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property NNozeichiTel() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.NozeichiTelColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property

        Public Property NozeichiTel() As String

            Get
                Try
                    Return CType(NStr(Me(tableT_Shz8perShinkokushoKani.NozeichiTelColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(tableT_Shz8perShinkokushoKani.NozeichiTelColumn.
                    ColumnName) = value
            End Set
        End Property

        Public Property NNozeichiTelKbn() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.NozeichiTelKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NozeichiTelKbn() As Boolean
            Get
                Try
                    Return CType(NBool(Me(tableT_Shz8perShinkokushoKani.NozeichiTelKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(tableT_Shz8perShinkokushoKani.NozeichiTelKbnColumn.
                    ColumnName) = value
            End Set
        End Property

        Public Property NYagoFurigana() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.YagoFuriganaColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.YagoFuriganaColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property YagoFurigana() As String
            Get
                Try
                    Return CType(NStr(Me(tableT_Shz8perShinkokushoKani.YagoFuriganaColumn.ColumnName)),
                                 String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(tableT_Shz8perShinkokushoKani.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NYagoFuriganaKbn() As Object

            Get
                Return _
                    Me(tableT_Shz8perShinkokushoKani.YagoFuriganaKbnColumn.
                           ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.YagoFuriganaKbnColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property YagoFuriganaKbn() As Boolean
            Get
                Try
                    Return CType(NBool(Me(tableT_Shz8perShinkokushoKani.YagoFuriganaKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(tableT_Shz8perShinkokushoKani.YagoFuriganaKbnColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property NYago() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.YagoColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.YagoColumn.ColumnName) = value
            End Set
        End Property

        Public Property Yago() As String

            Get
                Try
                    Return CType(NStr(Me(tableT_Shz8perShinkokushoKani.YagoColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(tableT_Shz8perShinkokushoKani.YagoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NYagoKbn() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.YagoKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.YagoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property YagoKbn() As Boolean
            Get
                Try
                    Return CType(NBool(Me(tableT_Shz8perShinkokushoKani.YagoKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(tableT_Shz8perShinkokushoKani.YagoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NDaihyoshaFurigana() As Object

            Get
                Return _
                    Me(tableT_Shz8perShinkokushoKani.DaihyoshaFuriganaColumn.
                           ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaFurigana() As String

            Get
                Try
                    Return _
                        CType(
                            NStr(Me(tableT_Shz8perShinkokushoKani.DaihyoshaFuriganaColumn.
                                        ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(tableT_Shz8perShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property NDaihyoshaFuriganaKbn() As Object

            Get
                Return _
                    Me(tableT_Shz8perShinkokushoKani.DaihyoshaFuriganaKbnColumn.
                           ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property DaihyoshaFuriganaKbn() As Boolean
            Get
                Try
                    Return _
                        CType(
                            NBool(Me(tableT_Shz8perShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName)),
                            Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(tableT_Shz8perShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property NDaihyoshaName() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.DaihyoshaNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.DaihyoshaNameColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property DaihyoshaName() As String

            Get
                Try
                    Return CType(NStr(Me(tableT_Shz8perShinkokushoKani.DaihyoshaNameColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(tableT_Shz8perShinkokushoKani.DaihyoshaNameColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property NDaihyoshaNameKbn() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaNameKbn() As Boolean
            Get
                Try
                    Return CType(NBool(Me(tableT_Shz8perShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(tableT_Shz8perShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property NKeiriTantoshaName() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.KeiriTantoshaNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.KeiriTantoshaNameColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property KeiriTantoshaName() As String

            Get
                Try
                    Return CType(NStr(Me(tableT_Shz8perShinkokushoKani.KeiriTantoshaNameColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(tableT_Shz8perShinkokushoKani.KeiriTantoshaNameColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property NKeiriTantoshaNameKbn() As Object

            Get
                Return _
                    Me(tableT_Shz8perShinkokushoKani.KeiriTantoshaNameKbnColumn.
                           ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.KeiriTantoshaNameKbnColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property KeiriTantoshaNameKbn() As Boolean
            Get
                Try
                    Return _
                        CType(
                            NBool(Me(tableT_Shz8perShinkokushoKani.KeiriTantoshaNameKbnColumn.ColumnName)),
                            Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(tableT_Shz8perShinkokushoKani.KeiriTantoshaNameKbnColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property NFromKazeiKikan() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.FromKazeiKikanColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property FromKazeiKikan() As Date
            Get
                Try
                    Return CType(Me(tableT_Shz8perShinkokushoKani.FromKazeiKikanColumn.ColumnName),
                                 Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Date)
                Me(tableT_Shz8perShinkokushoKani.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NToKazeiKikan() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.ToKazeiKikanColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property ToKazeiKikan() As Date

            Get
                Try
                    Return CType(Me(tableT_Shz8perShinkokushoKani.ToKazeiKikanColumn.ColumnName),
                                 Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Date)
                Me(tableT_Shz8perShinkokushoKani.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShinkokushoKbn() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.ShinkokushoKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.ShinkokushoKbnColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property ShinkokushoKbn() As String

            Get
                Try
                    Return CType(NStr(Me(tableT_Shz8perShinkokushoKani.ShinkokushoKbnColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As String)
                Me(tableT_Shz8perShinkokushoKani.ShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFromChukanShinkokuKikan() As Object

            Get
                Return _
                    Me(tableT_Shz8perShinkokushoKani.FromChukanShinkokuKikanColumn.
                           ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property FromChukanShinkokuKikan() As Date

            Get
                Try
                    Return CType(Me(tableT_Shz8perShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName),
                                 Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Date)
                Me(tableT_Shz8perShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property NToChukanShinkokuKikan() As Object

            Get
                Return _
                    Me(tableT_Shz8perShinkokushoKani.ToChukanShinkokuKikanColumn.
                           ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property ToChukanShinkokuKikan() As Date

            Get
                Try
                    Return CType(Me(tableT_Shz8perShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName),
                                 Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(value As Date)
                Me(tableT_Shz8perShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName) =
                    value
            End Set
        End Property

        Public Property NKaniKingaku1() As Object

            Get
                Return Me(tableT_Shz8perShinkokushoKani.KaniKingaku1Column.ColumnName)
            End Get
            Set(value As Object)
                Me(tableT_Shz8perShinkokushoKani.KaniKingaku1Column.ColumnName) =
                    value
            End Set
        End Property

    End Class

End Class
