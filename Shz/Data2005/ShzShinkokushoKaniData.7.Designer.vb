Partial Public Class ShzShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Public Function IsNozeichiAddress1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.NozeichiAddress1Column.ColumnName)
        End Function
        
        Public Sub SetNozeichiAddress1Null()
            Me(Me.tableT_ShzShinkokushoKani.NozeichiAddress1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNozeichiAddress2Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.NozeichiAddress2Column.ColumnName)
        End Function
        
        Public Sub SetNozeichiAddress2Null()
            Me(Me.tableT_ShzShinkokushoKani.NozeichiAddress2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNozeichiAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.NozeichiAddressKbnColumn.ColumnName)
        End Function
        
        Public Sub SetNozeichiAddressKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.NozeichiAddressKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNozeichiTelNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.NozeichiTelColumn.ColumnName)
        End Function
        
        Public Sub SetNozeichiTelNull()
            Me(Me.tableT_ShzShinkokushoKani.NozeichiTelColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNozeichiTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.NozeichiTelKbnColumn.ColumnName)
        End Function
        
        Public Sub SetNozeichiTelKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.NozeichiTelKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYagoFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.YagoFuriganaColumn.ColumnName)
        End Function
        
        Public Sub SetYagoFuriganaNull()
            Me(Me.tableT_ShzShinkokushoKani.YagoFuriganaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYagoFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.YagoFuriganaKbnColumn.ColumnName)
        End Function
        
        Public Sub SetYagoFuriganaKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.YagoFuriganaKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYagoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.YagoColumn.ColumnName)
        End Function
        
        Public Sub SetYagoNull()
            Me(Me.tableT_ShzShinkokushoKani.YagoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYagoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.YagoKbnColumn.ColumnName)
        End Function
        
        Public Sub SetYagoKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.YagoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDaihyoshaFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName)
        End Function
        
        Public Sub SetDaihyoshaFuriganaNull()
            Me(Me.tableT_ShzShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDaihyoshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName)
        End Function
        
        Public Sub SetDaihyoshaFuriganaKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDaihyoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.DaihyoshaNameColumn.ColumnName)
        End Function
        
        Public Sub SetDaihyoshaNameNull()
            Me(Me.tableT_ShzShinkokushoKani.DaihyoshaNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDaihyoshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName)
        End Function
        
        Public Sub SetDaihyoshaNameKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKeiriTantoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KeiriTantoshaNameColumn.ColumnName)
        End Function
        
        Public Sub SetKeiriTantoshaNameNull()
            Me(Me.tableT_ShzShinkokushoKani.KeiriTantoshaNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKeiriTantoshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KeiriTantoshaNameKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKeiriTantoshaNameKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.KeiriTantoshaNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFromKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.FromKazeiKikanColumn.ColumnName)
        End Function
        
        Public Sub SetFromKazeiKikanNull()
            Me(Me.tableT_ShzShinkokushoKani.FromKazeiKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsToKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.ToKazeiKikanColumn.ColumnName)
        End Function
        
        Public Sub SetToKazeiKikanNull()
            Me(Me.tableT_ShzShinkokushoKani.ToKazeiKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShinkokushoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.ShinkokushoKbnColumn.ColumnName)
        End Function
        
        Public Sub SetShinkokushoKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.ShinkokushoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFromChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName)
        End Function
        
        Public Sub SetFromChukanShinkokuKikanNull()
            Me(Me.tableT_ShzShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsToChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName)
        End Function
        
        Public Sub SetToChukanShinkokuKikanNull()
            Me(Me.tableT_ShzShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku1Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku1Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku1KbnColumn.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku1KbnNull()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku2Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku2Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku2KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku2KbnColumn.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku2KbnNull()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku2KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku3Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku3Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku3KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku3KbnColumn.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku3KbnNull()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku3KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku4Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku4Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku4KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku4KbnColumn.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku4KbnNull()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku4KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku5Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku5Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku5KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku5KbnColumn.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku5KbnNull()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku5KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku6Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku6Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku7Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku7Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku7Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku8Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku8Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku8Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku9Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku9Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku9Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku10Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku10Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku11Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku11Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku12Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku12Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku12Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku13Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku13Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku14Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku14Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku14Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku14Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku15Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku15Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku15Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku15Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku15KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku15KbnColumn.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku15KbnNull()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku15KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku16Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku16Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku16Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku16Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku17Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku17Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku17Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku17Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku18Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku18Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku18Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku18Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku19Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku19Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku19Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku19Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku20Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku20Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku20Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku20Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku21Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku21Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku21Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku21Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku22Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku22Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku22Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku22Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku23Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku23Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku23Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku23Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku24Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku24Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku24Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku24Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku25Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku25Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku25Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku25Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku26Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KaniKingaku26Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku26Null()
            Me(Me.tableT_ShzShinkokushoKani.KaniKingaku26Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKappuKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KappuKijunYukoColumn.ColumnName)
        End Function
        
        Public Sub SetKappuKijunYukoNull()
            Me(Me.tableT_ShzShinkokushoKani.KappuKijunYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKappuKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KappuKijunMukoColumn.ColumnName)
        End Function
        
        Public Sub SetKappuKijunMukoNull()
            Me(Me.tableT_ShzShinkokushoKani.KappuKijunMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNobebaraiKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName)
        End Function
        
        Public Sub SetNobebaraiKijunYukoNull()
            Me(Me.tableT_ShzShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNobebaraiKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName)
        End Function
        
        Public Sub SetNobebaraiKijunMukoNull()
            Me(Me.tableT_ShzShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKojiShinkoKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName)
        End Function
        
        Public Sub SetKojiShinkoKijunYukoNull()
            Me(Me.tableT_ShzShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKojiShinkoKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName)
        End Function
        
        Public Sub SetKojiShinkoKijunMukoNull()
            Me(Me.tableT_ShzShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGenkinShugiYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.GenkinShugiYukoColumn.ColumnName)
        End Function
        
        Public Sub SetGenkinShugiYukoNull()
            Me(Me.tableT_ShzShinkokushoKani.GenkinShugiYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGenkinShugiMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.GenkinShugiMukoColumn.ColumnName)
        End Function
        
        Public Sub SetGenkinShugiMukoNull()
            Me(Me.tableT_ShzShinkokushoKani.GenkinShugiMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTokureiYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.TokureiYukoColumn.ColumnName)
        End Function
        
        Public Sub SetTokureiYukoNull()
            Me(Me.tableT_ShzShinkokushoKani.TokureiYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTokureiMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.TokureiMukoColumn.ColumnName)
        End Function
        
        Public Sub SetTokureiMukoNull()
            Me(Me.tableT_ShzShinkokushoKani.TokureiMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage1KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage1KingakuNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage1RateNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriage1RateColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage1RateNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriage1RateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage1RateKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage1RateKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage2KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage2KingakuNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage2RateNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriage2RateColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage2RateNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriage2RateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage2RateKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage2RateKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage3KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage3KingakuNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage3RateNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriage3RateColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage3RateNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriage3RateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage3RateKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage3RateKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage4KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage4KingakuNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage4RateNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriage4RateColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage4RateNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriage4RateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage4RateKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage4RateKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage5KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage5KingakuNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage5RateNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriage5RateColumn.ColumnName)
        End Function
        
    End Class
    
End Class
