Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzShinkokushoIppanData
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_ShzShinkokushoIppanRow
        Inherits Global.System.Data.DataRow

        Public Property RangaiUpper1() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.RangaiUpper1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzShinkokushoIppan.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property

        Public Property NRangaiUpper2() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.RangaiUpper2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShinkokushoIppan.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property

        Public Property RangaiUpper2() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.RangaiUpper2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzShinkokushoIppan.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property

        Public Property NRangaiLower1() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.RangaiLower1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShinkokushoIppan.RangaiLower1Column.ColumnName) = value
            End Set
        End Property

        Public Property RangaiLower1() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.RangaiLower1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzShinkokushoIppan.RangaiLower1Column.ColumnName) = value
            End Set
        End Property

        Public Property NRangaiLower2() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.RangaiLower2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShinkokushoIppan.RangaiLower2Column.ColumnName) = value
            End Set
        End Property

        Public Property RangaiLower2() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.RangaiLower2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzShinkokushoIppan.RangaiLower2Column.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShinkokushoIppan.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableT_ShzShinkokushoIppan.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableT_ShzShinkokushoIppan.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShinkokushoIppan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableT_ShzShinkokushoIppan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzShinkokushoIppan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableT_ShzShinkokushoIppan.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableT_ShzShinkokushoIppan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsShinkokushoSofuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName)
        End Function

        Public Sub SetShinkokushoSofuKbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.ShinkokushoSofuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShokanNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.ShokanColumn.ColumnName)
        End Function

        Public Sub SetShokanNull()
            Me(Me.tableT_ShzShinkokushoIppan.ShokanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsYohiNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.YohiColumn.ColumnName)
        End Function

        Public Sub SetYohiNull()
            Me(Me.tableT_ShzShinkokushoIppan.YohiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZeimuShochoNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.ZeimuShochoNameColumn.ColumnName)
        End Function

        Public Sub SetZeimuShochoNameNull()
            Me(Me.tableT_ShzShinkokushoIppan.ZeimuShochoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZeimuShochoNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName)
        End Function

        Public Sub SetZeimuShochoNameKbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.ZeimuShochoNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNozeichiAddressInyoMotoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName)
        End Function

        Public Sub SetNozeichiAddressInyoMotoKbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddressInyoMotoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNozeichiAddress1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.NozeichiAddress1Column.ColumnName)
        End Function

        Public Sub SetNozeichiAddress1Null()
            Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddress1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNozeichiAddress2Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.NozeichiAddress2Column.ColumnName)
        End Function

        Public Sub SetNozeichiAddress2Null()
            Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddress2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNozeichiAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName)
        End Function

        Public Sub SetNozeichiAddressKbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.NozeichiAddressKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNozeichiTelNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.NozeichiTelColumn.ColumnName)
        End Function

        Public Sub SetNozeichiTelNull()
            Me(Me.tableT_ShzShinkokushoIppan.NozeichiTelColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNozeichiTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.NozeichiTelKbnColumn.ColumnName)
        End Function

        Public Sub SetNozeichiTelKbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.NozeichiTelKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsYagoFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.YagoFuriganaColumn.ColumnName)
        End Function

        Public Sub SetYagoFuriganaNull()
            Me(Me.tableT_ShzShinkokushoIppan.YagoFuriganaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsYagoFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName)
        End Function

        Public Sub SetYagoFuriganaKbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.YagoFuriganaKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsYagoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.YagoColumn.ColumnName)
        End Function

        Public Sub SetYagoNull()
            Me(Me.tableT_ShzShinkokushoIppan.YagoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsYagoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.YagoKbnColumn.ColumnName)
        End Function

        Public Sub SetYagoKbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.YagoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName)
        End Function

        Public Sub SetDaihyoshaFuriganaNull()
            Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaFuriganaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName)
        End Function

        Public Sub SetDaihyoshaFuriganaKbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaFuriganaKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.DaihyoshaNameColumn.ColumnName)
        End Function

        Public Sub SetDaihyoshaNameNull()
            Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName)
        End Function

        Public Sub SetDaihyoshaNameKbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.DaihyoshaNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeiriTantoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.KeiriTantoshaNameColumn.ColumnName)
        End Function

        Public Sub SetKeiriTantoshaNameNull()
            Me(Me.tableT_ShzShinkokushoIppan.KeiriTantoshaNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeiriTantoshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.KeiriTantoshaNameKbnColumn.ColumnName)
        End Function

        Public Sub SetKeiriTantoshaNameKbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.KeiriTantoshaNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFromKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.FromKazeiKikanColumn.ColumnName)
        End Function

        Public Sub SetFromKazeiKikanNull()
            Me(Me.tableT_ShzShinkokushoIppan.FromKazeiKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsToKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.ToKazeiKikanColumn.ColumnName)
        End Function

        Public Sub SetToKazeiKikanNull()
            Me(Me.tableT_ShzShinkokushoIppan.ToKazeiKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShinkokushoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.ShinkokushoKbnColumn.ColumnName)
        End Function

        Public Sub SetShinkokushoKbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.ShinkokushoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFromChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName)
        End Function

        Public Sub SetFromChukanShinkokuKikanNull()
            Me(Me.tableT_ShzShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsToChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName)
        End Function

        Public Sub SetToChukanShinkokuKikanNull()
            Me(Me.tableT_ShzShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku1Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku1Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName)
        End Function

        Public Sub SetIppanKingaku1KbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku2Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku2Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku2KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName)
        End Function

        Public Sub SetIppanKingaku2KbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku3Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku3Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku3KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName)
        End Function

        Public Sub SetIppanKingaku3KbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku4Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku4Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku4KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName)
        End Function

        Public Sub SetIppanKingaku4KbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku5Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku5Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku6Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku6Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku7Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku7Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku7Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku8Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku8Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku8Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku9Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku9Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku9Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku10Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku10Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku11Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku11Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku12Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku12Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku12Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku13Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku13Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku14Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku14Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku14Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku14Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku15Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku15Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku15Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku15Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku15KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName)
        End Function

        Public Sub SetIppanKingaku15KbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku16Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku16Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku16Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku16Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku16KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName)
        End Function

        Public Sub SetIppanKingaku16KbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku17Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku17Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku17Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku17Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku18Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku18Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku18Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku18Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku19Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku19Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku19Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku19Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku20Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku20Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku20Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku20Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku21Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku21Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku21Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku21Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku22Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku22Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku22Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku22Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku23Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku23Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku23Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku23Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku24Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku24Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku24Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku24Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku25Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku25Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku25Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku25Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIppanKingaku26Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.IppanKingaku26Column.ColumnName)
        End Function

        Public Sub SetIppanKingaku26Null()
            Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku26Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKappuKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.KappuKijunYukoColumn.ColumnName)
        End Function

    End Class

End Class
