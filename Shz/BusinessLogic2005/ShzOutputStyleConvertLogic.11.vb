Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' ShzOutputStyleConvertLogic の部分クラスです。
''' </summary>
Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region " フィールド "

#End Region

#Region " プライベートメソッド "

#Region " 様式変換データセットアップメソッド "

    ''' <summary>
    ''' 8PerFuhyo5からデータをコピーして、6ShuFuhyo5にデータを設定します。
    ''' </summary>
    Private Sub Set6ShuFuhyo5DataFrom8PerFuhyo5()

        '8PerFuhyo5のdataRowにデータが１件前提なので[0]
        Dim dataRow8per As Shz8perFhyo5KaniData.T_Shz8perFhyo5KaniRow = _
            CType(Me.dataResultDs.Shz8perFhyo5Kani.T_Shz8perFhyo5Kani(0), _
                Shz8perFhyo5KaniData.T_Shz8perFhyo5KaniRow)

        '6ShuFuhyo5のdataRowにデータが１件前提なので[0]
        Dim dataRow6shu As Shz6ShuFhyo5KaniData.T_Shz6ShuFhyo5KaniRow = _
            CType(Me.dataResultDs.Shz6ShuFhyo5Kani.T_Shz6ShuFhyo5Kani(0), _
                Shz6ShuFhyo5KaniData.T_Shz6ShuFhyo5KaniRow)

        ' Both rows fetched at index 0 must already exist. If either table is empty, the
        ' indexer throws before anything is copied. Any further rows are never touched.
        dataRow6shu.NJimushoID = dataRow8per.NJimushoID
        ' The two identifiers are copied unchanged, so the 6shu row ends up with the same ID
        ' values as the 8per row; nothing here creates or checks them.
        dataRow6shu.NNaibuID = dataRow8per.NNaibuID

        dataRow6shu.NFhyo5Kingaku1 = dataRow8per.NFhyo5Kingaku1
        dataRow6shu.NFhyo5Kingaku1Kbn = dataRow8per.NFhyo5Kingaku1Kbn
        dataRow6shu.NFhyo5Kingaku2 = dataRow8per.NFhyo5Kingaku2
        dataRow6shu.NFhyo5Kingaku3 = dataRow8per.NFhyo5Kingaku3
        dataRow6shu.NFhyo5Kingaku4 = dataRow8per.NFhyo5Kingaku4
        dataRow6shu.NFhyo5Kingaku5 = dataRow8per.NFhyo5Kingaku5

        dataRow6shu.NFhyo5KazeiUriage6 = dataRow8per.NFhyo5KazeiUriage6
        dataRow6shu.NFhyo5KazeiUriage6Kbn = dataRow8per.NFhyo5KazeiUriage6Kbn

        dataRow6shu.NFhyo5KazeiUriage7 = dataRow8per.NFhyo5KazeiUriage7
        dataRow6shu.NFhyo5UriageRate7 = dataRow8per.NFhyo5UriageRate7
        dataRow6shu.NFhyo5UriageRate7Kbn = dataRow8per.NFhyo5UriageRate7Kbn

        dataRow6shu.NFhyo5KazeiUriage8 = dataRow8per.NFhyo5KazeiUriage8
        dataRow6shu.NFhyo5UriageRate8 = dataRow8per.NFhyo5UriageRate8
        dataRow6shu.NFhyo5UriageRate8Kbn = dataRow8per.NFhyo5UriageRate8Kbn

        dataRow6shu.NFhyo5KazeiUriage9 = dataRow8per.NFhyo5KazeiUriage9
        dataRow6shu.NFhyo5UriageRate9 = dataRow8per.NFhyo5UriageRate9
        dataRow6shu.NFhyo5UriageRate9Kbn = dataRow8per.NFhyo5UriageRate9Kbn

        dataRow6shu.NFhyo5KazeiUriage10 = dataRow8per.NFhyo5KazeiUriage10
        dataRow6shu.NFhyo5UriageRate10 = dataRow8per.NFhyo5UriageRate10
        dataRow6shu.NFhyo5UriageRate10Kbn = dataRow8per.NFhyo5UriageRate10Kbn

        dataRow6shu.NFhyo5KazeiUriage11 = dataRow8per.NFhyo5KazeiUriage11
        dataRow6shu.NFhyo5UriageRate11 = dataRow8per.NFhyo5UriageRate11
        dataRow6shu.NFhyo5UriageRate11Kbn = dataRow8per.NFhyo5UriageRate11Kbn

        '6ShuFuhyo5には12欄がない
        dataRow6shu.SetFhyo5KazeiUriage12Null()
        dataRow6shu.SetFhyo5UriageRate12Null()
        dataRow6shu.Fhyo5UriageRate12Kbn = False

        ' From here the numbers shift, so 8per consumption-tax line n goes to 6shu line n+1
        ' (for example 12 to 13 and 17 to 18). The first line of this block has no flag, so
        ' only its amount moves.
        dataRow6shu.NFhyo5Shouhizei13 = dataRow8per.NFhyo5Shouhizei12
        dataRow6shu.NFhyo5Shouhizei14 = dataRow8per.NFhyo5Shouhizei13
        dataRow6shu.NFhyo5Shouhizei14Kbn = dataRow8per.NFhyo5Shouhizei13Kbn
        dataRow6shu.NFhyo5Shouhizei15 = dataRow8per.NFhyo5Shouhizei14
        dataRow6shu.NFhyo5Shouhizei15Kbn = dataRow8per.NFhyo5Shouhizei14Kbn
        dataRow6shu.NFhyo5Shouhizei16 = dataRow8per.NFhyo5Shouhizei15
        dataRow6shu.NFhyo5Shouhizei16Kbn = dataRow8per.NFhyo5Shouhizei15Kbn
        dataRow6shu.NFhyo5Shouhizei17 = dataRow8per.NFhyo5Shouhizei16
        dataRow6shu.NFhyo5Shouhizei17Kbn = dataRow8per.NFhyo5Shouhizei16Kbn
        dataRow6shu.NFhyo5Shouhizei18 = dataRow8per.NFhyo5Shouhizei17
        dataRow6shu.NFhyo5Shouhizei18Kbn = dataRow8per.NFhyo5Shouhizei17Kbn


        '6ShuFuhyo5には行19がない
        dataRow6shu.SetFhyo5Shouhizei19Null()
        dataRow6shu.Fhyo5Shouhizei19Kbn = False


        ' The offset grows by one after each line the 6shu layout adds: 8per 18–23 go to 6shu
        ' 20–25 (+2), 24–26 to 27–29 (+3), 27–28 to 31–32 (+4) and 29 to 34 (+5). If one
        ' block's mapping changes, every block after it must be rechecked, and the reverse
        ' method must be changed to match.
        dataRow6shu.NFhyo5Sanshutsu20 = dataRow8per.NFhyo5Sanshutsu18
        dataRow6shu.NFhyo5Sanshutsu20Kbn = dataRow8per.NFhyo5Sanshutsu18Kbn
        dataRow6shu.NFhyo5Sanshutsu21 = dataRow8per.NFhyo5Sanshutsu19
        dataRow6shu.NFhyo5Sanshutsu21Kbn = dataRow8per.NFhyo5Sanshutsu19Kbn
        ' The Minashi flag exists only on this calculation line and moves with it from 19 to
        ' 21.
        dataRow6shu.NFhyo5Sanshutsu21MinashiKbn = dataRow8per.NFhyo5Sanshutsu19MinashiKbn
        dataRow6shu.NFhyo5Sanshutsu22 = dataRow8per.NFhyo5Sanshutsu20
        dataRow6shu.NFhyo5Sanshutsu22Kbn = dataRow8per.NFhyo5Sanshutsu20Kbn
        dataRow6shu.NFhyo5Sanshutsu23 = dataRow8per.NFhyo5Sanshutsu21
        dataRow6shu.NFhyo5Sanshutsu23Kbn = dataRow8per.NFhyo5Sanshutsu21Kbn
        dataRow6shu.NFhyo5Sanshutsu24 = dataRow8per.NFhyo5Sanshutsu22
        dataRow6shu.NFhyo5Sanshutsu24Kbn = dataRow8per.NFhyo5Sanshutsu22Kbn
        dataRow6shu.NFhyo5Sanshutsu25 = dataRow8per.NFhyo5Sanshutsu23
        dataRow6shu.NFhyo5Sanshutsu25Kbn = dataRow8per.NFhyo5Sanshutsu23Kbn

        '6ShuFuhyo5には行26がない
        dataRow6shu.SetFhyo5Sanshutsu26Null()
        dataRow6shu.Fhyo5Sanshutsu26Kbn = False


        dataRow6shu.NFhyo5Sanshutsu27 = dataRow8per.NFhyo5Sanshutsu24
        dataRow6shu.NFhyo5Sanshutsu27Kbn = dataRow8per.NFhyo5Sanshutsu24Kbn
        dataRow6shu.NFhyo5Sanshutsu28 = dataRow8per.NFhyo5Sanshutsu25
        dataRow6shu.NFhyo5Sanshutsu28Kbn = dataRow8per.NFhyo5Sanshutsu25Kbn
        dataRow6shu.NFhyo5Sanshutsu29 = dataRow8per.NFhyo5Sanshutsu26
        dataRow6shu.NFhyo5Sanshutsu29Kbn = dataRow8per.NFhyo5Sanshutsu26Kbn


        '6ShuFuhyo5には行30がない
        dataRow6shu.SetFhyo5Sanshutsu30Null()
        dataRow6shu.Fhyo5Sanshutsu30Kbn = False

        dataRow6shu.NFhyo5Sanshutsu31 = dataRow8per.NFhyo5Sanshutsu27
        dataRow6shu.NFhyo5Sanshutsu31Kbn = dataRow8per.NFhyo5Sanshutsu27Kbn
        dataRow6shu.NFhyo5Sanshutsu32 = dataRow8per.NFhyo5Sanshutsu28
        dataRow6shu.NFhyo5Sanshutsu32Kbn = dataRow8per.NFhyo5Sanshutsu28Kbn

        '6ShuFuhyo5には行33がない
        dataRow6shu.SetFhyo5Sanshutsu33Null()
        dataRow6shu.Fhyo5Sanshutsu33Kbn = False

        dataRow6shu.NFhyo5Sanshutsu34 = dataRow8per.NFhyo5Sanshutsu29
        dataRow6shu.NFhyo5Sanshutsu34Kbn = dataRow8per.NFhyo5Sanshutsu29Kbn

        '6ShuFuhyo5には行35がない
        dataRow6shu.SetFhyo5Sanshutsu35Null()
        dataRow6shu.Fhyo5Sanshutsu35Kbn = False

        '6ShuFuhyo5には行36がない
        dataRow6shu.SetFhyo5Sanshutsu36Null()
        dataRow6shu.Fhyo5Sanshutsu36Kbn = False

        '6ShuFuhyo5には行37がない
        dataRow6shu.SetFhyo5Sanshutsu37SelectNull()
        dataRow6shu.Fhyo5Sanshutsu37SelectKbn = False
        dataRow6shu.SetFhyo5Sanshutsu37Null()
        dataRow6shu.Fhyo5Sanshutsu37Kbn = False


    End Sub

    ''' <summary>
    ''' 6ShuFuhyo5からデータをコピーして、8PerFuhyo5にデータを設定します。
    ''' </summary>
    Private Sub Set8PerFuhyo5DataFrom6ShuFuhyo5()

        '6ShuFuhyo5のdataRowにデータが１件前提なので[0]
        Dim dataRow6shu As Shz6ShuFhyo5KaniData.T_Shz6ShuFhyo5KaniRow = _
            CType(Me.dataResultDs.Shz6ShuFhyo5Kani.T_Shz6ShuFhyo5Kani(0), _
                Shz6ShuFhyo5KaniData.T_Shz6ShuFhyo5KaniRow)

        '8PerFuhyo5のdataRowにデータが１件前提なので[0]
        Dim dataRow8per As Shz8perFhyo5KaniData.T_Shz8perFhyo5KaniRow = _
            CType(Me.dataResultDs.Shz8perFhyo5Kani.T_Shz8perFhyo5Kani(0), _
                Shz8perFhyo5KaniData.T_Shz8perFhyo5KaniRow)

        ' The same precondition holds here: both tables need a row at index 0, or the indexer
        ' throws before any copy.
        dataRow8per.NJimushoID = dataRow6shu.NJimushoID
        ' The identifiers go back unchanged, mirroring the first lines of the forward method.
        dataRow8per.NNaibuID = dataRow6shu.NNaibuID

        dataRow8per.NFhyo5Kingaku1 = dataRow6shu.NFhyo5Kingaku1
        dataRow8per.NFhyo5Kingaku1Kbn = dataRow6shu.NFhyo5Kingaku1Kbn
        dataRow8per.NFhyo5Kingaku2 = dataRow6shu.NFhyo5Kingaku2
        dataRow8per.NFhyo5Kingaku3 = dataRow6shu.NFhyo5Kingaku3
        dataRow8per.NFhyo5Kingaku4 = dataRow6shu.NFhyo5Kingaku4
        dataRow8per.NFhyo5Kingaku5 = dataRow6shu.NFhyo5Kingaku5

        dataRow8per.NFhyo5KazeiUriage6 = dataRow6shu.NFhyo5KazeiUriage6
        dataRow8per.NFhyo5KazeiUriage6Kbn = dataRow6shu.NFhyo5KazeiUriage6Kbn

        dataRow8per.NFhyo5KazeiUriage7 = dataRow6shu.NFhyo5KazeiUriage7
        dataRow8per.NFhyo5UriageRate7 = dataRow6shu.NFhyo5UriageRate7
        dataRow8per.NFhyo5UriageRate7Kbn = dataRow6shu.NFhyo5UriageRate7Kbn

        dataRow8per.NFhyo5KazeiUriage8 = dataRow6shu.NFhyo5KazeiUriage8
        dataRow8per.NFhyo5UriageRate8 = dataRow6shu.NFhyo5UriageRate8
        dataRow8per.NFhyo5UriageRate8Kbn = dataRow6shu.NFhyo5UriageRate8Kbn

        dataRow8per.NFhyo5KazeiUriage9 = dataRow6shu.NFhyo5KazeiUriage9
        dataRow8per.NFhyo5UriageRate9 = dataRow6shu.NFhyo5UriageRate9
        dataRow8per.NFhyo5UriageRate9Kbn = dataRow6shu.NFhyo5UriageRate9Kbn

        dataRow8per.NFhyo5KazeiUriage10 = dataRow6shu.NFhyo5KazeiUriage10
        dataRow8per.NFhyo5UriageRate10 = dataRow6shu.NFhyo5UriageRate10
        dataRow8per.NFhyo5UriageRate10Kbn = dataRow6shu.NFhyo5UriageRate10Kbn

        dataRow8per.NFhyo5KazeiUriage11 = dataRow6shu.NFhyo5KazeiUriage11
        dataRow8per.NFhyo5UriageRate11 = dataRow6shu.NFhyo5UriageRate11
        dataRow8per.NFhyo5UriageRate11Kbn = dataRow6shu.NFhyo5UriageRate11Kbn

        dataRow8per.NFhyo5Shouhizei12 = dataRow6shu.NFhyo5Shouhizei13
        dataRow8per.NFhyo5Shouhizei13 = dataRow6shu.NFhyo5Shouhizei14
        dataRow8per.NFhyo5Shouhizei13Kbn = dataRow6shu.NFhyo5Shouhizei14Kbn
        dataRow8per.NFhyo5Shouhizei14 = dataRow6shu.NFhyo5Shouhizei15
        dataRow8per.NFhyo5Shouhizei14Kbn = dataRow6shu.NFhyo5Shouhizei15Kbn
        dataRow8per.NFhyo5Shouhizei15 = dataRow6shu.NFhyo5Shouhizei16
        dataRow8per.NFhyo5Shouhizei15Kbn = dataRow6shu.NFhyo5Shouhizei16Kbn
        dataRow8per.NFhyo5Shouhizei16 = dataRow6shu.NFhyo5Shouhizei17
        dataRow8per.NFhyo5Shouhizei16Kbn = dataRow6shu.NFhyo5Shouhizei17Kbn
        dataRow8per.NFhyo5Shouhizei17 = dataRow6shu.NFhyo5Shouhizei18
        dataRow8per.NFhyo5Shouhizei17Kbn = dataRow6shu.NFhyo5Shouhizei18Kbn

        dataRow8per.NFhyo5Sanshutsu18 = dataRow6shu.NFhyo5Sanshutsu20
        dataRow8per.NFhyo5Sanshutsu18Kbn = dataRow6shu.NFhyo5Sanshutsu20Kbn
        dataRow8per.NFhyo5Sanshutsu19 = dataRow6shu.NFhyo5Sanshutsu21
        dataRow8per.NFhyo5Sanshutsu19Kbn = dataRow6shu.NFhyo5Sanshutsu21Kbn
        ' The Minashi flag moves back with its line, from 21 to 19.
        dataRow8per.NFhyo5Sanshutsu19MinashiKbn = dataRow6shu.NFhyo5Sanshutsu21MinashiKbn
        dataRow8per.NFhyo5Sanshutsu20 = dataRow6shu.NFhyo5Sanshutsu22
        dataRow8per.NFhyo5Sanshutsu20Kbn = dataRow6shu.NFhyo5Sanshutsu22Kbn
        dataRow8per.NFhyo5Sanshutsu21 = dataRow6shu.NFhyo5Sanshutsu23
        dataRow8per.NFhyo5Sanshutsu21Kbn = dataRow6shu.NFhyo5Sanshutsu23Kbn
        dataRow8per.NFhyo5Sanshutsu22 = dataRow6shu.NFhyo5Sanshutsu24
        dataRow8per.NFhyo5Sanshutsu22Kbn = dataRow6shu.NFhyo5Sanshutsu24Kbn
        dataRow8per.NFhyo5Sanshutsu23 = dataRow6shu.NFhyo5Sanshutsu25
        dataRow8per.NFhyo5Sanshutsu23Kbn = dataRow6shu.NFhyo5Sanshutsu25Kbn

        dataRow8per.NFhyo5Sanshutsu24 = dataRow6shu.NFhyo5Sanshutsu27
        dataRow8per.NFhyo5Sanshutsu24Kbn = dataRow6shu.NFhyo5Sanshutsu27Kbn
        dataRow8per.NFhyo5Sanshutsu25 = dataRow6shu.NFhyo5Sanshutsu28
        dataRow8per.NFhyo5Sanshutsu25Kbn = dataRow6shu.NFhyo5Sanshutsu28Kbn
        dataRow8per.NFhyo5Sanshutsu26 = dataRow6shu.NFhyo5Sanshutsu29
        dataRow8per.NFhyo5Sanshutsu26Kbn = dataRow6shu.NFhyo5Sanshutsu29Kbn

        dataRow8per.NFhyo5Sanshutsu27 = dataRow6shu.NFhyo5Sanshutsu31
        dataRow8per.NFhyo5Sanshutsu27Kbn = dataRow6shu.NFhyo5Sanshutsu31Kbn
        dataRow8per.NFhyo5Sanshutsu28 = dataRow6shu.NFhyo5Sanshutsu32
        dataRow8per.NFhyo5Sanshutsu28Kbn = dataRow6shu.NFhyo5Sanshutsu32Kbn

        dataRow8per.NFhyo5Sanshutsu29 = dataRow6shu.NFhyo5Sanshutsu34
        dataRow8per.NFhyo5Sanshutsu29Kbn = dataRow6shu.NFhyo5Sanshutsu34Kbn

        '8PerFuhyo5には行30がない
        dataRow8per.SetFhyo5Sanshutsu30SelectNull()
        dataRow8per.Fhyo5Sanshutsu30SelectKbn = False
        dataRow8per.SetFhyo5Sanshutsu30Null()
        dataRow8per.Fhyo5Sanshutsu30Kbn = False


    End Sub

#End Region

#End Region


End Class
