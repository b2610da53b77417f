Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz8perShinkokushoIppanData
    Inherits DataSet

    Partial Public Class T_Shz8perShinkokushoIppanRow
        Inherits DataRow

        Public Property Shokan() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.ShokanColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz8perShinkokushoIppan.ShokanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NYohi() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.YohiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.YohiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Yohi() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.YohiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz8perShinkokushoIppan.YohiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZeimuShochoName() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ZeimuShochoNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.ZeimuShochoNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZeimuShochoName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.ZeimuShochoNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz8perShinkokushoIppan.ZeimuShochoNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZeimuShochoNameKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZeimuShochoNameKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNozeichiAddressInyoMotoKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NozeichiAddressInyoMotoKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNozeichiAddress1() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddress1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property

        Public Property NozeichiAddress1() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddress1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property

        Public Property NNozeichiAddress2() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddress2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property

        Public Property NozeichiAddress2() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddress2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property

        Public Property NNozeichiAddressKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NozeichiAddressKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNozeichiTel() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiTelColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property

        Public Property NozeichiTel() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiTelColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNozeichiTelKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiTelKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NozeichiTelKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiTelKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NYagoFurigana() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.YagoFuriganaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property

        Public Property YagoFurigana() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.YagoFuriganaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz8perShinkokushoIppan.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NYagoFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property YagoFuriganaKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NYago() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.YagoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.YagoColumn.ColumnName) = value
            End Set
        End Property

        Public Property Yago() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.YagoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz8perShinkokushoIppan.YagoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NYagoKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.YagoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.YagoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property YagoKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.YagoKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.YagoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NDaihyoshaFurigana() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaFurigana() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NDaihyoshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaFuriganaKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NDaihyoshaName() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NDaihyoshaNameKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaNameKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeiriTantoshaName() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KeiriTantoshaNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.KeiriTantoshaNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property KeiriTantoshaName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.KeiriTantoshaNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz8perShinkokushoIppan.KeiriTantoshaNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeiriTantoshaNameKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KeiriTantoshaNameKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.KeiriTantoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KeiriTantoshaNameKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.KeiriTantoshaNameKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.KeiriTantoshaNameKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFromKazeiKikan() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.FromKazeiKikanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property FromKazeiKikan() As Date
            Get
                Try
                    Return CDate(Me(Me.tableT_Shz8perShinkokushoIppan.FromKazeiKikanColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableT_Shz8perShinkokushoIppan.FromKazeiKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NToKazeiKikan() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ToKazeiKikanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property ToKazeiKikan() As Date
            Get
                Try
                    Return CDate(Me(Me.tableT_Shz8perShinkokushoIppan.ToKazeiKikanColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableT_Shz8perShinkokushoIppan.ToKazeiKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShinkokushoKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ShinkokushoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.ShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShinkokushoKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.ShinkokushoKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_Shz8perShinkokushoIppan.ShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFromChukanShinkokuKikan() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property FromChukanShinkokuKikan() As Date
            Get
                Try
                    Return CDate(Me(Me.tableT_Shz8perShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableT_Shz8perShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NToChukanShinkokuKikan() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property ToChukanShinkokuKikan() As Date
            Get
                Try
                    Return CDate(Me(Me.tableT_Shz8perShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableT_Shz8perShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku1() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku1Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku1() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku1Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku1Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku1Kbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku2() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property IppanKingaku2() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku2Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
