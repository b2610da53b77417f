Option Strict Off
Option Explicit On

Partial Public Class Shz8perShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Public Function IsDaihyoshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName)
        End Function
        
        Public Sub SetDaihyoshaNameKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.DaihyoshaNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKeiriTantoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KeiriTantoshaNameColumn.ColumnName)
        End Function
        
        Public Sub SetKeiriTantoshaNameNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KeiriTantoshaNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKeiriTantoshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KeiriTantoshaNameKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKeiriTantoshaNameKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KeiriTantoshaNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFromKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.FromKazeiKikanColumn.ColumnName)
        End Function
        
        Public Sub SetFromKazeiKikanNull()
            Me(Me.tableT_Shz8perShinkokushoKani.FromKazeiKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsToKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.ToKazeiKikanColumn.ColumnName)
        End Function
        
        Public Sub SetToKazeiKikanNull()
            Me(Me.tableT_Shz8perShinkokushoKani.ToKazeiKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShinkokushoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.ShinkokushoKbnColumn.ColumnName)
        End Function
        
        Public Sub SetShinkokushoKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.ShinkokushoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFromChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName)
        End Function
        
        Public Sub SetFromChukanShinkokuKikanNull()
            Me(Me.tableT_Shz8perShinkokushoKani.FromChukanShinkokuKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsToChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName)
        End Function
        
        Public Sub SetToChukanShinkokuKikanNull()
            Me(Me.tableT_Shz8perShinkokushoKani.ToChukanShinkokuKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku1Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku1Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku1KbnColumn.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku1KbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku1KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku2Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku2Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku2KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku2KbnColumn.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku2KbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku2KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku3Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku3Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku3KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku3KbnColumn.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku3KbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku3KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku4Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku4Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku4KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku4KbnColumn.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku4KbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku4KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku5Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku5Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku5KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku5KbnColumn.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku5KbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku5KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku6Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku6Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku6KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku6KbnColumn.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku6KbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku6KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku7Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku7Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku7Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku8Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku8Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku8Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku9Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku9Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku9Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku10Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku10Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku11Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku11Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku11Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku12Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku12Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku12Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku13Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku13Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku14Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku14Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku14Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku14Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku15Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku15Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku15Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku15Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku15KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku15KbnColumn.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku15KbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku15KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku16Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku16Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku16Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku16Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku17Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku17Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku17Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku17Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku17KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku17KbnColumn.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku17KbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku17KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku18Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku18Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku18Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku18Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku18KbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku18KbnColumn.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku18KbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku18KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku19Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku19Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku19Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku19Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku20Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku20Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku20Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku20Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku21Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku21Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku21Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku21Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku22Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku22Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku22Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku22Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku23Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku23Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku23Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku23Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku24Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku24Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku24Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku24Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku25Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku25Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku25Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku25Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku26Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KaniKingaku26Column.ColumnName)
        End Function
        
        Public Sub SetKaniKingaku26Null()
            Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku26Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKappuKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KappuKijunYukoColumn.ColumnName)
        End Function
        
        Public Sub SetKappuKijunYukoNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KappuKijunYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKappuKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KappuKijunMukoColumn.ColumnName)
        End Function
        
        Public Sub SetKappuKijunMukoNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KappuKijunMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNobebaraiKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName)
        End Function
        
        Public Sub SetNobebaraiKijunYukoNull()
            Me(Me.tableT_Shz8perShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNobebaraiKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName)
        End Function
        
        Public Sub SetNobebaraiKijunMukoNull()
            Me(Me.tableT_Shz8perShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKojiShinkoKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName)
        End Function
        
        Public Sub SetKojiShinkoKijunYukoNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKojiShinkoKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName)
        End Function
        
        Public Sub SetKojiShinkoKijunMukoNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGenkinShugiYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.GenkinShugiYukoColumn.ColumnName)
        End Function
        
        Public Sub SetGenkinShugiYukoNull()
            Me(Me.tableT_Shz8perShinkokushoKani.GenkinShugiYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGenkinShugiMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.GenkinShugiMukoColumn.ColumnName)
        End Function
        
        Public Sub SetGenkinShugiMukoNull()
            Me(Me.tableT_Shz8perShinkokushoKani.GenkinShugiMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTokureiYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.TokureiYukoColumn.ColumnName)
        End Function
        
        Public Sub SetTokureiYukoNull()
            Me(Me.tableT_Shz8perShinkokushoKani.TokureiYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTokureiMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.TokureiMukoColumn.ColumnName)
        End Function
        
        Public Sub SetTokureiMukoNull()
            Me(Me.tableT_Shz8perShinkokushoKani.TokureiMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage1KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage1KingakuNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage1KingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage1KingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage1RateNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1RateColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage1RateNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1RateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage1RateKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage1RateKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage2KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage2KingakuNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage2KingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage2KingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage2RateNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2RateColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage2RateNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2RateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage2RateKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage2RateKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage3KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage3KingakuNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage3KingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage3KingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage3RateNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3RateColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage3RateNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3RateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage3RateKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage3RateKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage4KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage4KingakuNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage4KingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage4KingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage4RateNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4RateColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage4RateNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4RateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage4RateKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage4RateKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage5KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage5KingakuNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage5KingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage5KingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage5RateNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5RateColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage5RateNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5RateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage5RateKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage5RateKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
