Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Utility
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region "TK8Pege4"
    ''' <summary>
    ''' 6種様式第五表の内容より6種様式第五の二の内容を作成します
    ''' </summary>
    Private Sub Set6ShuFuhyo52DataFrom6ShuFuhyo5(ByVal userContext As UserContextData)
        ' The clearing call comes first and is the only use of userContext in this method. Because
        ' it runs before any copying, any column of the 5-2 row that it might change and that is
        ' also named below ends up holding the value written here, not its own.
        Clear8PerFuhyo4Data(userContext)

        'クラスの初期化
        Dim dataDb = dataResultDs.Shz6ShuFhyo5Kani.T_Shz6ShuFhyo5Kani(0)

        ' The existing 5-2 row is overwritten in place and no row is added. Every column named
        ' below is either copied or cleared, so nothing entered earlier in those columns
        ' survives the conversion.
        With dataResultDs.Shz6ShuFhyo52Kani.T_Shz6ShuFhyo5_2Kani(0)
            ' The key columns come from the source row, so the 5-2 row carries the same
            ' NJimushoID and NNaibuID as the table 5 row it was built from.
            .NJimushoID = dataDb.NJimushoID
            ' Neither table is checked for rows. Both the table 5 source and the 5-2 target are
            ' indexed at 0, so each must already hold a row before this method runs, or it fails
            ' before the key columns are set. Only row 0 of each table is read or written, and any
            ' further rows are left as they are.
            .NNaibuID = dataDb.NNaibuID

            ' Each line follows one pattern. Columns A, B and D are set to DBNull and column C
            ' takes the table 5 value. Where a line has flag columns, the A and B flags are
            ' set False and the C flag is copied together with its amount, so the amount and
            ' its flag always come from the same source row.
            .SetFhyo5_2Kingaku1ANull()
            ' The A and B flags are assigned False directly rather than through a Set...Null call.
            ' After the conversion they hold a real False value, not DBNull, while the A and B
            ' amounts hold DBNull.
            .Fhyo5_2Kingaku1AKbn = False
            .SetFhyo5_2Kingaku1BNull()
            .Fhyo5_2Kingaku1BKbn = False
            .NFhyo5_2Kingaku1C = dataDb.NFhyo5Kingaku1
            .NFhyo5_2Kingaku1CKbn = dataDb.NFhyo5Kingaku1Kbn
            .SetFhyo5_2Kingaku1DNull()
            .SetFhyo5_2Kingaku2ANull()
            .SetFhyo5_2Kingaku2BNull()
            .NFhyo5_2Kingaku2C = dataDb.NFhyo5Kingaku2
            .SetFhyo5_2Kingaku2DNull()
            .SetFhyo5_2Kingaku3ANull()
            .SetFhyo5_2Kingaku3BNull()
            .NFhyo5_2Kingaku3C = dataDb.NFhyo5Kingaku3
            .SetFhyo5_2Kingaku3DNull()
            .SetFhyo5_2Kingaku4ANull()
            .SetFhyo5_2Kingaku4BNull()
            .NFhyo5_2Kingaku4C = dataDb.NFhyo5Kingaku4
            .SetFhyo5_2Kingaku4DNull()
            .SetFhyo5_2Kingaku5ANull()
            .SetFhyo5_2Kingaku5BNull()
            .NFhyo5_2Kingaku5C = dataDb.NFhyo5Kingaku5
            .SetFhyo5_2Kingaku5DNull()
            .SetFhyo5_2Kingaku6ANull()
            .Fhyo5_2Kingaku6AKbn = False
            .SetFhyo5_2Kingaku6BNull()
            .Fhyo5_2Kingaku6BKbn = False
            .NFhyo5_2Kingaku6C = dataDb.NFhyo5KazeiUriage6
            .NFhyo5_2Kingaku6CKbn = dataDb.NFhyo5KazeiUriage6Kbn
            .SetFhyo5_2Kingaku6DNull()
            .SetFhyo5_2Kingaku7ANull()
            .SetFhyo5_2Kingaku7BNull()
            .NFhyo5_2Kingaku7C = dataDb.NFhyo5KazeiUriage7
            .SetFhyo5_2Kingaku7DNull()
            .NFhyo5_2Kingaku7DWariai = dataDb.NFhyo5UriageRate7
            .NFhyo5_2Kingaku7DWariaiKbn = dataDb.NFhyo5UriageRate7Kbn
            .SetFhyo5_2Kingaku8ANull()
            .SetFhyo5_2Kingaku8BNull()
            .NFhyo5_2Kingaku8C = dataDb.NFhyo5KazeiUriage8
            .SetFhyo5_2Kingaku8DNull()
            .NFhyo5_2Kingaku8DWariai = dataDb.NFhyo5UriageRate8
            .NFhyo5_2Kingaku8DWariaiKbn = dataDb.NFhyo5UriageRate8Kbn
            .SetFhyo5_2Kingaku9ANull()
            .SetFhyo5_2Kingaku9BNull()
            .NFhyo5_2Kingaku9C = dataDb.NFhyo5KazeiUriage9
            .SetFhyo5_2Kingaku9DNull()
            .NFhyo5_2Kingaku9DWariai = dataDb.NFhyo5UriageRate9
            .NFhyo5_2Kingaku9DWariaiKbn = dataDb.NFhyo5UriageRate9Kbn
            .SetFhyo5_2Kingaku10ANull()
            .SetFhyo5_2Kingaku10BNull()
            .NFhyo5_2Kingaku10C = dataDb.NFhyo5KazeiUriage10
            .SetFhyo5_2Kingaku10DNull()
            .NFhyo5_2Kingaku10DWariai = dataDb.NFhyo5UriageRate10
            .NFhyo5_2Kingaku10DWariaiKbn = dataDb.NFhyo5UriageRate10Kbn
            .SetFhyo5_2Kingaku11ANull()
            .SetFhyo5_2Kingaku11BNull()
            .NFhyo5_2Kingaku11C = dataDb.NFhyo5KazeiUriage11
            .SetFhyo5_2Kingaku11DNull()
            .NFhyo5_2Kingaku11DWariai = dataDb.NFhyo5UriageRate11
            .NFhyo5_2Kingaku11DWariaiKbn = dataDb.NFhyo5UriageRate11Kbn
            .SetFhyo5_2Kingaku12ANull()
            .SetFhyo5_2Kingaku12BNull()
            .NFhyo5_2Kingaku12C = dataDb.NFhyo5KazeiUriage12
            .SetFhyo5_2Kingaku12DNull()
            .NFhyo5_2Kingaku12DWariai = dataDb.NFhyo5UriageRate12
            .NFhyo5_2Kingaku12DWariaiKbn = dataDb.NFhyo5UriageRate12Kbn
            .SetFhyo5_2Kingaku13ANull()
            .SetFhyo5_2Kingaku13BNull()
            .NFhyo5_2Kingaku13C = dataDb.NFhyo5Shouhizei13
            .SetFhyo5_2Kingaku13DNull()
            .SetFhyo5_2Kingaku14ANull()
            .Fhyo5_2Kingaku14AKbn = False
            .SetFhyo5_2Kingaku14BNull()
            .Fhyo5_2Kingaku14BKbn = False
            .NFhyo5_2Kingaku14C = dataDb.NFhyo5Shouhizei14
            .NFhyo5_2Kingaku14CKbn = dataDb.NFhyo5Shouhizei14Kbn
            .SetFhyo5_2Kingaku14DNull()
            .SetFhyo5_2Kingaku15ANull()
            .Fhyo5_2Kingaku15AKbn = False
            .SetFhyo5_2Kingaku15BNull()
            .Fhyo5_2Kingaku15BKbn = False
            .NFhyo5_2Kingaku15C = dataDb.NFhyo5Shouhizei15
            .NFhyo5_2Kingaku15CKbn = dataDb.NFhyo5Shouhizei15Kbn
            .SetFhyo5_2Kingaku15DNull()
            .SetFhyo5_2Kingaku16ANull()
            .Fhyo5_2Kingaku16AKbn = False
            .SetFhyo5_2Kingaku16BNull()
            .Fhyo5_2Kingaku16BKbn = False
            .NFhyo5_2Kingaku16C = dataDb.NFhyo5Shouhizei16
            .NFhyo5_2Kingaku16CKbn = dataDb.NFhyo5Shouhizei16Kbn
            .SetFhyo5_2Kingaku16DNull()
            .SetFhyo5_2Kingaku17ANull()
            .Fhyo5_2Kingaku17AKbn = False
            .SetFhyo5_2Kingaku17BNull()
            .Fhyo5_2Kingaku17BKbn = False
            .NFhyo5_2Kingaku17C = dataDb.NFhyo5Shouhizei17
            .NFhyo5_2Kingaku17CKbn = dataDb.NFhyo5Shouhizei17Kbn
            .SetFhyo5_2Kingaku17DNull()
            .SetFhyo5_2Kingaku18ANull()
            .Fhyo5_2Kingaku18AKbn = False
            .SetFhyo5_2Kingaku18BNull()
            .Fhyo5_2Kingaku18BKbn = False
            .NFhyo5_2Kingaku18C = dataDb.NFhyo5Shouhizei18
            .NFhyo5_2Kingaku18CKbn = dataDb.NFhyo5Shouhizei18Kbn
            .SetFhyo5_2Kingaku18DNull()
            .SetFhyo5_2Kingaku19ANull()
            .Fhyo5_2Kingaku19AKbn = False
            .SetFhyo5_2Kingaku19BNull()
            .Fhyo5_2Kingaku19BKbn = False
            .NFhyo5_2Kingaku19C = dataDb.NFhyo5Shouhizei19
            .NFhyo5_2Kingaku19CKbn = dataDb.NFhyo5Shouhizei19Kbn
            .SetFhyo5_2Kingaku19DNull()
            .SetFhyo5_2Kingaku20ANull()
            .Fhyo5_2Kingaku20AKbn = False
            .SetFhyo5_2Kingaku20BNull()
            .Fhyo5_2Kingaku20BKbn = False
            .NFhyo5_2Kingaku20C = dataDb.NFhyo5Sanshutsu20
            .NFhyo5_2Kingaku20CKbn = dataDb.NFhyo5Sanshutsu20Kbn
            .SetFhyo5_2Kingaku20DNull()
            .SetFhyo5_2Kingaku21AMinashiNull()
            .SetFhyo5_2Kingaku21ANull()
            .Fhyo5_2Kingaku21AKbn = False
            .SetFhyo5_2Kingaku21BMinashiNull()
            .SetFhyo5_2Kingaku21BNull()
            .Fhyo5_2Kingaku21BKbn = False
            .SetFhyo5_2Kingaku21CMinashiNull()
            .NFhyo5_2Kingaku21C = dataDb.NFhyo5Sanshutsu21
            .NFhyo5_2Kingaku21CKbn = dataDb.NFhyo5Sanshutsu21Kbn
            .NFhyo5_2Kingaku21DMinashi = dataDb.NFhyo5Sanshutsu21MinashiKbn
            .SetFhyo5_2Kingaku21DNull()
            .SetFhyo5_2Kingaku22ANull()
            .Fhyo5_2Kingaku22AKbn = False
            .SetFhyo5_2Kingaku22BNull()
            .Fhyo5_2Kingaku22BKbn = False
            .NFhyo5_2Kingaku22C = dataDb.NFhyo5Sanshutsu22
            .NFhyo5_2Kingaku22CKbn = dataDb.NFhyo5Sanshutsu22Kbn
            .SetFhyo5_2Kingaku22DNull()
            .SetFhyo5_2Kingaku23ANull()
            .Fhyo5_2Kingaku23AKbn = False
            .SetFhyo5_2Kingaku23BNull()
            .Fhyo5_2Kingaku23BKbn = False
            .NFhyo5_2Kingaku23C = dataDb.NFhyo5Sanshutsu23
            .NFhyo5_2Kingaku23CKbn = dataDb.NFhyo5Sanshutsu23Kbn
            .SetFhyo5_2Kingaku23DNull()
            .SetFhyo5_2Kingaku24ANull()
            .Fhyo5_2Kingaku24AKbn = False
            .SetFhyo5_2Kingaku24BNull()
            .Fhyo5_2Kingaku24BKbn = False
            .NFhyo5_2Kingaku24C = dataDb.NFhyo5Sanshutsu24
            .NFhyo5_2Kingaku24CKbn = dataDb.NFhyo5Sanshutsu24Kbn
            .SetFhyo5_2Kingaku24DNull()
            .SetFhyo5_2Kingaku25ANull()
            .Fhyo5_2Kingaku25AKbn = False
            .SetFhyo5_2Kingaku25BNull()
            .Fhyo5_2Kingaku25BKbn = False
            .NFhyo5_2Kingaku25C = dataDb.NFhyo5Sanshutsu25
            .NFhyo5_2Kingaku25CKbn = dataDb.NFhyo5Sanshutsu25Kbn
            .SetFhyo5_2Kingaku25DNull()
            .SetFhyo5_2Kingaku26ANull()
            .Fhyo5_2Kingaku26AKbn = False
            .SetFhyo5_2Kingaku26BNull()
            .Fhyo5_2Kingaku26BKbn = False
            .NFhyo5_2Kingaku26C = dataDb.NFhyo5Sanshutsu26
            .NFhyo5_2Kingaku26CKbn = dataDb.NFhyo5Sanshutsu26Kbn
            .SetFhyo5_2Kingaku26DNull()
            .SetFhyo5_2Kingaku27ANull()
            .Fhyo5_2Kingaku27AKbn = False
            .SetFhyo5_2Kingaku27BNull()
            .Fhyo5_2Kingaku27BKbn = False
            .NFhyo5_2Kingaku27C = dataDb.NFhyo5Sanshutsu27
            .NFhyo5_2Kingaku27CKbn = dataDb.NFhyo5Sanshutsu27Kbn
            .SetFhyo5_2Kingaku27DNull()
            .SetFhyo5_2Kingaku28ANull()
            .Fhyo5_2Kingaku28AKbn = False
            .SetFhyo5_2Kingaku28BNull()
            .Fhyo5_2Kingaku28BKbn = False
            .NFhyo5_2Kingaku28C = dataDb.NFhyo5Sanshutsu28
            .NFhyo5_2Kingaku28CKbn = dataDb.NFhyo5Sanshutsu28Kbn
            .SetFhyo5_2Kingaku28DNull()
            .SetFhyo5_2Kingaku29ANull()
            .Fhyo5_2Kingaku29AKbn = False
            .SetFhyo5_2Kingaku29BNull()
            .Fhyo5_2Kingaku29BKbn = False
            .NFhyo5_2Kingaku29C = dataDb.NFhyo5Sanshutsu29
            .NFhyo5_2Kingaku29CKbn = dataDb.NFhyo5Sanshutsu29Kbn
            .SetFhyo5_2Kingaku29DNull()
            .SetFhyo5_2Kingaku30ANull()
            .Fhyo5_2Kingaku30AKbn = False
            .SetFhyo5_2Kingaku30BNull()
            .Fhyo5_2Kingaku30BKbn = False
            .NFhyo5_2Kingaku30C = dataDb.NFhyo5Sanshutsu30
            .NFhyo5_2Kingaku30CKbn = dataDb.NFhyo5Sanshutsu30Kbn
            .SetFhyo5_2Kingaku30DNull()
            .SetFhyo5_2Kingaku31ANull()
            .Fhyo5_2Kingaku31AKbn = False
            .SetFhyo5_2Kingaku31BNull()
            .Fhyo5_2Kingaku31BKbn = False
            .NFhyo5_2Kingaku31C = dataDb.NFhyo5Sanshutsu31
            .NFhyo5_2Kingaku31CKbn = dataDb.NFhyo5Sanshutsu31Kbn
            .SetFhyo5_2Kingaku31DNull()
            .SetFhyo5_2Kingaku32ANull()
            .Fhyo5_2Kingaku32AKbn = False
            .SetFhyo5_2Kingaku32BNull()
            .Fhyo5_2Kingaku32BKbn = False
            .NFhyo5_2Kingaku32C = dataDb.NFhyo5Sanshutsu32
            .NFhyo5_2Kingaku32CKbn = dataDb.NFhyo5Sanshutsu32Kbn
            .SetFhyo5_2Kingaku32DNull()
            .SetFhyo5_2Kingaku33ANull()
            .Fhyo5_2Kingaku33AKbn = False
            .SetFhyo5_2Kingaku33BNull()
            .Fhyo5_2Kingaku33BKbn = False
            .NFhyo5_2Kingaku33C = dataDb.NFhyo5Sanshutsu33
            .NFhyo5_2Kingaku33CKbn = dataDb.NFhyo5Sanshutsu33Kbn
            .SetFhyo5_2Kingaku33DNull()
            .SetFhyo5_2Kingaku34ANull()
            .Fhyo5_2Kingaku34AKbn = False
            .SetFhyo5_2Kingaku34BNull()
            .Fhyo5_2Kingaku34BKbn = False
            .NFhyo5_2Kingaku34C = dataDb.NFhyo5Sanshutsu34
            .NFhyo5_2Kingaku34CKbn = dataDb.NFhyo5Sanshutsu34Kbn
            .SetFhyo5_2Kingaku34DNull()
            .SetFhyo5_2Kingaku35ANull()
            .Fhyo5_2Kingaku35AKbn = False
            .SetFhyo5_2Kingaku35BNull()
            .Fhyo5_2Kingaku35BKbn = False
            .NFhyo5_2Kingaku35C = dataDb.NFhyo5Sanshutsu35
            .NFhyo5_2Kingaku35CKbn = dataDb.NFhyo5Sanshutsu35Kbn
            .SetFhyo5_2Kingaku35DNull()
            .SetFhyo5_2Kingaku36ANull()
            .Fhyo5_2Kingaku36AKbn = False
            .SetFhyo5_2Kingaku36BNull()
            .Fhyo5_2Kingaku36BKbn = False
            .NFhyo5_2Kingaku36C = dataDb.NFhyo5Sanshutsu36
            .NFhyo5_2Kingaku36CKbn = dataDb.NFhyo5Sanshutsu36Kbn
            .SetFhyo5_2Kingaku36DNull()
            .SetFhyo5_2Keisanshiki37ANull()
            .Fhyo5_2Keisanshiki37AKbn = False
            .SetFhyo5_2Kingaku37ANull()
            .Fhyo5_2Kingaku37AKbn = False
            .SetFhyo5_2Keisanshiki37BNull()
            .Fhyo5_2Keisanshiki37BKbn = False
            .SetFhyo5_2Kingaku37BNull()
            .Fhyo5_2Kingaku37BKbn = False
            .SetFhyo5_2Keisanshiki37CNull()
            .Fhyo5_2Keisanshiki37CKbn = False
            .NFhyo5_2Kingaku37C = dataDb.NFhyo5Sanshutsu37
            .NFhyo5_2Kingaku37CKbn = dataDb.NFhyo5Sanshutsu37Kbn
            .NFhyo5_2Keisanshiki37D = dataDb.NFhyo5Sanshutsu37Select
            .NFhyo5_2Keisanshiki37DKbn = dataDb.NFhyo5Sanshutsu37SelectKbn
            ' Unlike the other lines, the D amount here has a flag of its own, and it is reset
            ' with the amount.
            .SetFhyo5_2Kingaku37DNull()
            ' This is the last assignment. The method returns no value and writes nothing outside
            ' row 0 of the two result tables, so its result can be seen only through the rows of
            ' dataResultDs.
            .Fhyo5_2Kingaku37DKbn = False
        End With
    End Sub

#End Region
End Class
