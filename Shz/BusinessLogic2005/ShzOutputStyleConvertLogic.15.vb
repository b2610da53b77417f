Partial Public Class ShzOutputStyleConvertLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

#Region "項目定義"

#End Region

    ''' <summary>
    ''' 第６表（その５－２）から第６表（その５）の更新データを設定します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Set6ShuFuhyo5DataFrom6ShuFuhyo52()

        '第６表（その５－２）
        Dim row6ShuFuhyo52 As Jalnorex.Ixvorio.Shz.Data2005.Shz6ShuFhyo5_2KaniData.T_Shz6ShuFhyo5_2KaniRow = dataResultDs.Shz6ShuFhyo52Kani.T_Shz6ShuFhyo5_2Kani(0)

        '第６表（その５）
        Dim row6ShuFuhyo5 As Jalnorex.Ixvorio.Shz.Data2005.Shz6ShuFhyo5KaniData.T_Shz6ShuFhyo5KaniRow = dataResultDs.Shz6ShuFhyo5Kani.T_Shz6ShuFhyo5Kani(0)

        ' Both rows are taken at index 0, so each table in dataResultDs must already hold a row,
        ' or the indexing throws; only that first row is read or written. Values are copied
        ' straight across with no arithmetic, mostly by matching item number: the 5-2 sheet's
        ' C-column amounts and their Kbn flags, plus its D-column ratio, deemed and formula
        ' fields. For example, 5-2 item 7's C amount fills KazeiUriage7 and its 7D ratio fills
        ' UriageRate7. Items 2 to 5 and 13 copy an amount only, with no Kbn.
        row6ShuFuhyo5.NJimushoID = row6ShuFuhyo52.NJimushoID    '事務所ID
        ' Paired with the office ID above. Together they identify the filing that the older
        ' sheet's row belongs to, so both must come from the same source row.
        row6ShuFuhyo5.NNaibuID = row6ShuFuhyo52.NNaibuID        '内部ID

        '金額1
        row6ShuFuhyo5.NFhyo5Kingaku1 = row6ShuFuhyo52.NFhyo5_2Kingaku1C
        '金額1区分
        row6ShuFuhyo5.NFhyo5Kingaku1Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku1CKbn

        '金額2
        row6ShuFuhyo5.NFhyo5Kingaku2 = row6ShuFuhyo52.NFhyo5_2Kingaku2C
        '金額3
        row6ShuFuhyo5.NFhyo5Kingaku3 = row6ShuFuhyo52.NFhyo5_2Kingaku3C
        '金額4
        row6ShuFuhyo5.NFhyo5Kingaku4 = row6ShuFuhyo52.NFhyo5_2Kingaku4C
        '金額5
        row6ShuFuhyo5.NFhyo5Kingaku5 = row6ShuFuhyo52.NFhyo5_2Kingaku5C

        '課税売上高6
        row6ShuFuhyo5.NFhyo5KazeiUriage6 = row6ShuFuhyo52.NFhyo5_2Kingaku6C
        '課税売上高6区分
        row6ShuFuhyo5.NFhyo5KazeiUriage6Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku6CKbn

        '課税売上高7
        row6ShuFuhyo5.NFhyo5KazeiUriage7 = row6ShuFuhyo52.NFhyo5_2Kingaku7C
        '売上割合7
        row6ShuFuhyo5.NFhyo5UriageRate7 = row6ShuFuhyo52.NFhyo5_2Kingaku7DWariai
        '売上割合7区分
        row6ShuFuhyo5.NFhyo5UriageRate7Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku7DWariaiKbn

        '課税売上高8
        row6ShuFuhyo5.NFhyo5KazeiUriage8 = row6ShuFuhyo52.NFhyo5_2Kingaku8C
        '売上割合8
        row6ShuFuhyo5.NFhyo5UriageRate8 = row6ShuFuhyo52.NFhyo5_2Kingaku8DWariai
        '売上割合8区分
        row6ShuFuhyo5.NFhyo5UriageRate8Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku8DWariaiKbn

        '課税売上高9
        row6ShuFuhyo5.NFhyo5KazeiUriage9 = row6ShuFuhyo52.NFhyo5_2Kingaku9C
        '売上割合9
        row6ShuFuhyo5.NFhyo5UriageRate9 = row6ShuFuhyo52.NFhyo5_2Kingaku9DWariai
        '売上割合9区分
        row6ShuFuhyo5.NFhyo5UriageRate9Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku9DWariaiKbn

        '課税売上高10
        row6ShuFuhyo5.NFhyo5KazeiUriage10 = row6ShuFuhyo52.NFhyo5_2Kingaku10C
        '売上割合10
        row6ShuFuhyo5.NFhyo5UriageRate10 = row6ShuFuhyo52.NFhyo5_2Kingaku10DWariai
        '売上割合10区分
        row6ShuFuhyo5.NFhyo5UriageRate10Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku10DWariaiKbn

        '課税売上高11
        row6ShuFuhyo5.NFhyo5KazeiUriage11 = row6ShuFuhyo52.NFhyo5_2Kingaku11C
        '売上割合11
        row6ShuFuhyo5.NFhyo5UriageRate11 = row6ShuFuhyo52.NFhyo5_2Kingaku11DWariai
        '売上割合11区分
        row6ShuFuhyo5.NFhyo5UriageRate11Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku11DWariaiKbn
        '課税売上高12
        row6ShuFuhyo5.NFhyo5KazeiUriage12 = row6ShuFuhyo52.NFhyo5_2Kingaku12C
        '売上割合12
        row6ShuFuhyo5.NFhyo5UriageRate12 = row6ShuFuhyo52.NFhyo5_2Kingaku12DWariai
        '売上割合12区分
        row6ShuFuhyo5.NFhyo5UriageRate12Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku12DWariaiKbn

        '消費税額13
        row6ShuFuhyo5.NFhyo5Shouhizei13 = row6ShuFuhyo52.NFhyo5_2Kingaku13C

        '消費税額14
        row6ShuFuhyo5.NFhyo5Shouhizei14 = row6ShuFuhyo52.NFhyo5_2Kingaku14C
        '消費税額14区分
        row6ShuFuhyo5.NFhyo5Shouhizei14Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku14CKbn

        '消費税額15
        row6ShuFuhyo5.NFhyo5Shouhizei15 = row6ShuFuhyo52.NFhyo5_2Kingaku15C
        '消費税額15区分
        row6ShuFuhyo5.NFhyo5Shouhizei15Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku15CKbn

        '消費税額16
        row6ShuFuhyo5.NFhyo5Shouhizei16 = row6ShuFuhyo52.NFhyo5_2Kingaku16C
        '消費税額16区分
        row6ShuFuhyo5.NFhyo5Shouhizei16Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku16CKbn

        '消費税額17
        row6ShuFuhyo5.NFhyo5Shouhizei17 = row6ShuFuhyo52.NFhyo5_2Kingaku17C
        '消費税額17区分
        row6ShuFuhyo5.NFhyo5Shouhizei17Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku17CKbn

        '消費税額18
        row6ShuFuhyo5.NFhyo5Shouhizei18 = row6ShuFuhyo52.NFhyo5_2Kingaku18C
        '消費税額18区分
        row6ShuFuhyo5.NFhyo5Shouhizei18Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku18CKbn

        '消費税額19
        row6ShuFuhyo5.NFhyo5Shouhizei19 = row6ShuFuhyo52.NFhyo5_2Kingaku19C
        '消費税額19区分
        row6ShuFuhyo5.NFhyo5Shouhizei19Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku19CKbn

        '算出税額20
        row6ShuFuhyo5.NFhyo5Sanshutsu20 = row6ShuFuhyo52.NFhyo5_2Kingaku20C
        '算出税額20区分
        row6ShuFuhyo5.NFhyo5Sanshutsu20Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku20CKbn

        '算出税額21
        row6ShuFuhyo5.NFhyo5Sanshutsu21 = row6ShuFuhyo52.NFhyo5_2Kingaku21C
        '算出税額21区分
        row6ShuFuhyo5.NFhyo5Sanshutsu21Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku21CKbn
        '算出税額21D
        row6ShuFuhyo5.NFhyo5Sanshutsu21MinashiKbn = row6ShuFuhyo52.NFhyo5_2Kingaku21DMinashi

        '算出税額22
        row6ShuFuhyo5.NFhyo5Sanshutsu22 = row6ShuFuhyo52.NFhyo5_2Kingaku22C
        '算出税額22区分
        row6ShuFuhyo5.NFhyo5Sanshutsu22Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku22CKbn

        '算出税額23
        row6ShuFuhyo5.NFhyo5Sanshutsu23 = row6ShuFuhyo52.NFhyo5_2Kingaku23C
        '算出税額23区分
        row6ShuFuhyo5.NFhyo5Sanshutsu23Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku23CKbn

        '算出税額24
        row6ShuFuhyo5.NFhyo5Sanshutsu24 = row6ShuFuhyo52.NFhyo5_2Kingaku24C
        '算出税額24区分
        row6ShuFuhyo5.NFhyo5Sanshutsu24Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku24CKbn

        '算出税額25
        row6ShuFuhyo5.NFhyo5Sanshutsu25 = row6ShuFuhyo52.NFhyo5_2Kingaku25C
        '算出税額25区分
        row6ShuFuhyo5.NFhyo5Sanshutsu25Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku25CKbn

        '算出税額26
        row6ShuFuhyo5.NFhyo5Sanshutsu26 = row6ShuFuhyo52.NFhyo5_2Kingaku26C
        '算出税額26区分
        row6ShuFuhyo5.NFhyo5Sanshutsu26Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku26CKbn

        '算出税額27
        row6ShuFuhyo5.NFhyo5Sanshutsu27 = row6ShuFuhyo52.NFhyo5_2Kingaku27C
        '算出税額27区分
        row6ShuFuhyo5.NFhyo5Sanshutsu27Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku27CKbn

        '算出税額28
        row6ShuFuhyo5.NFhyo5Sanshutsu28 = row6ShuFuhyo52.NFhyo5_2Kingaku28C
        '算出税額28区分
        row6ShuFuhyo5.NFhyo5Sanshutsu28Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku28CKbn

        '算出税額29
        row6ShuFuhyo5.NFhyo5Sanshutsu29 = row6ShuFuhyo52.NFhyo5_2Kingaku29C
        '算出税額29区分
        row6ShuFuhyo5.NFhyo5Sanshutsu29Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku29CKbn

        '算出税額30
        row6ShuFuhyo5.NFhyo5Sanshutsu30 = row6ShuFuhyo52.NFhyo5_2Kingaku30C
        '算出税額30区分
        row6ShuFuhyo5.NFhyo5Sanshutsu30Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku30CKbn

        '算出税額31
        row6ShuFuhyo5.NFhyo5Sanshutsu31 = row6ShuFuhyo52.NFhyo5_2Kingaku31C
        '算出税額31区分
        row6ShuFuhyo5.NFhyo5Sanshutsu31Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku31CKbn

        '算出税額32
        row6ShuFuhyo5.NFhyo5Sanshutsu32 = row6ShuFuhyo52.NFhyo5_2Kingaku32C
        '算出税額32区分
        row6ShuFuhyo5.NFhyo5Sanshutsu32Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku32CKbn

        '算出税額33
        row6ShuFuhyo5.NFhyo5Sanshutsu33 = row6ShuFuhyo52.NFhyo5_2Kingaku33C
        '算出税額33区分
        row6ShuFuhyo5.NFhyo5Sanshutsu33Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku33CKbn

        '算出税額34
        row6ShuFuhyo5.NFhyo5Sanshutsu34 = row6ShuFuhyo52.NFhyo5_2Kingaku34C
        '算出税額34区分
        row6ShuFuhyo5.NFhyo5Sanshutsu34Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku34CKbn

        '算出税額35
        row6ShuFuhyo5.NFhyo5Sanshutsu35 = row6ShuFuhyo52.NFhyo5_2Kingaku35C
        '算出税額35区分
        row6ShuFuhyo5.NFhyo5Sanshutsu35Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku35CKbn

        '算出税額36
        row6ShuFuhyo5.NFhyo5Sanshutsu36 = row6ShuFuhyo52.NFhyo5_2Kingaku36C
        '算出税額36区分
        row6ShuFuhyo5.NFhyo5Sanshutsu36Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku36CKbn

        '算出税額37
        row6ShuFuhyo5.NFhyo5Sanshutsu37 = row6ShuFuhyo52.NFhyo5_2Kingaku37C
        '算出税額37区分
        row6ShuFuhyo5.NFhyo5Sanshutsu37Kbn = row6ShuFuhyo52.NFhyo5_2Kingaku37CKbn
        '算出税額37選択
        row6ShuFuhyo5.NFhyo5Sanshutsu37Select = row6ShuFuhyo52.NFhyo5_2Keisanshiki37D
        '算出税額37選択区分
        row6ShuFuhyo5.NFhyo5Sanshutsu37SelectKbn = row6ShuFuhyo52.NFhyo5_2Keisanshiki37DKbn

    End Sub

End Class
