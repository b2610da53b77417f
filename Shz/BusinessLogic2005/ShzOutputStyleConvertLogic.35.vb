Option Strict Off
Option Explicit On
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region " Private Member "

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Copies the 10%-rate simplified deduction schedule into the older layout. Line N of the
    ''' source maps to line N of the target, so line numbers stay aligned.
    ''' </summary>
    Private Sub Set6ShuFhyo5KaniDataFrom10PerFhyo5_2Kani()

        ' Only row 0 is read. An empty source table throws here before anything is written.
        Dim fhyo5_2Kaniinfo10P As Shz10PerFhyo5_2KaniData.T_Shz10PerFhyo5_2KaniRow = _
            dataResultDs.Shz10PerFhyo5_2Kani.T_Shz10PerFhyo5_2Kani(0)

        ' Writes into the existing first row rather than a new one. Any field not assigned below
        ' keeps whatever value it already had.
        Dim fhyo5_2Kaniinfo6 As Shz6ShuFhyo5KaniData.T_Shz6ShuFhyo5KaniRow = _
            dataResultDs.Shz6ShuFhyo5Kani.T_Shz6ShuFhyo5Kani(0)

        ' The two ID fields are copied first so the target row carries the same identifiers as its
        ' source row. Option Strict is Off, so here and in every assignment below any type
        ' difference between a source and a target property is converted implicitly, and a
        ' mismatch would only surface at run time.
        fhyo5_2Kaniinfo6.NJimushoID = fhyo5_2Kaniinfo10P.NJimushoID
        fhyo5_2Kaniinfo6.NNaibuID = fhyo5_2Kaniinfo10P.NNaibuID
        fhyo5_2Kaniinfo6.NFhyo5Kingaku1 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku1C
        fhyo5_2Kaniinfo6.NFhyo5Kingaku1Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku1CKbn
        fhyo5_2Kaniinfo6.NFhyo5Kingaku2 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku2C
        fhyo5_2Kaniinfo6.NFhyo5Kingaku3 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku3C
        fhyo5_2Kaniinfo6.NFhyo5Kingaku4 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku4C
        fhyo5_2Kaniinfo6.NFhyo5Kingaku5 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku5C
        fhyo5_2Kaniinfo6.NFhyo5KazeiUriage6 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku6C
        fhyo5_2Kaniinfo6.NFhyo5KazeiUriage6Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku6CKbn
        fhyo5_2Kaniinfo6.NFhyo5KazeiUriage7 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku7C

        fhyo5_2Kaniinfo6.SetFhyo5UriageRate7Null()
        fhyo5_2Kaniinfo6.Fhyo5UriageRate7Kbn = False

        fhyo5_2Kaniinfo6.NFhyo5KazeiUriage8 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku8C

        fhyo5_2Kaniinfo6.SetFhyo5UriageRate8Null()
        fhyo5_2Kaniinfo6.Fhyo5UriageRate8Kbn = False

        fhyo5_2Kaniinfo6.NFhyo5KazeiUriage9 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku9C

        fhyo5_2Kaniinfo6.SetFhyo5UriageRate9Null()
        fhyo5_2Kaniinfo6.Fhyo5UriageRate9Kbn = False

        fhyo5_2Kaniinfo6.NFhyo5KazeiUriage10 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku10C

        fhyo5_2Kaniinfo6.SetFhyo5UriageRate10Null()
        fhyo5_2Kaniinfo6.Fhyo5UriageRate10Kbn = False

        fhyo5_2Kaniinfo6.NFhyo5KazeiUriage11 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku11C

        fhyo5_2Kaniinfo6.SetFhyo5UriageRate11Null()
        fhyo5_2Kaniinfo6.Fhyo5UriageRate11Kbn = False

        fhyo5_2Kaniinfo6.NFhyo5KazeiUriage12 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku12C

        fhyo5_2Kaniinfo6.SetFhyo5UriageRate12Null()
        fhyo5_2Kaniinfo6.Fhyo5UriageRate12Kbn = False

        fhyo5_2Kaniinfo6.NFhyo5Shouhizei13 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku13C
        fhyo5_2Kaniinfo6.NFhyo5Shouhizei14 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku14C
        fhyo5_2Kaniinfo6.NFhyo5Shouhizei14Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku14CKbn
        fhyo5_2Kaniinfo6.NFhyo5Shouhizei15 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku15C
        fhyo5_2Kaniinfo6.NFhyo5Shouhizei15Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku15CKbn
        fhyo5_2Kaniinfo6.NFhyo5Shouhizei16 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku16C
        fhyo5_2Kaniinfo6.NFhyo5Shouhizei16Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku16CKbn
        fhyo5_2Kaniinfo6.NFhyo5Shouhizei17 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku17C
        fhyo5_2Kaniinfo6.NFhyo5Shouhizei17Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku17CKbn
        fhyo5_2Kaniinfo6.NFhyo5Shouhizei18 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku18C
        fhyo5_2Kaniinfo6.NFhyo5Shouhizei18Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku18CKbn
        fhyo5_2Kaniinfo6.NFhyo5Shouhizei19 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku19C
        fhyo5_2Kaniinfo6.NFhyo5Shouhizei19Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku19CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu20 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku20C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu20Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku20CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu21 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku21C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu21Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku21CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu21MinashiKbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku21XMinashi
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu22 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku22C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu22Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku22CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu23 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku23C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu23Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku23CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu24 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku24C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu24Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku24CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu25 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku25C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu25Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku25CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu26 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku26C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu26Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku26CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu27 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku27C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu27Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku27CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu28 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku28C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu28Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku28CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu29 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku29C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu29Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku29CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu30 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku30C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu30Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku30CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu31 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku31C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu31Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku31CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu32 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku32C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu32Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku32CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu33 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku33C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu33Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku33CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu34 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku34C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu34Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku34CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu35 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku35C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu35Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku35CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu36 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku36C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu36Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku36CKbn
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu37 = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku37C
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu37Kbn = fhyo5_2Kaniinfo10P.NFhyo5_2Kingaku37CKbn

        ' A missing calculation-method choice stays null in the target instead of going through
        ' CDec.
        If fhyo5_2Kaniinfo10P.IsFhyo5_2Keisanshiki37XNull Then
            ' Clearing through the Null setter marks the target column as DBNull. The Decimal
            ' conversion in the other branch is therefore only attempted when the source holds a
            ' value.
            fhyo5_2Kaniinfo6.SetFhyo5Sanshutsu37SelectNull()
        Else
            ' The method choice is stored as Decimal in the target, so it is converted here.
            fhyo5_2Kaniinfo6.NFhyo5Sanshutsu37Select = CDec(fhyo5_2Kaniinfo10P.NFhyo5_2Keisanshiki37X)
        End If

        ' The flag is copied whether or not the choice itself was null.
        fhyo5_2Kaniinfo6.NFhyo5Sanshutsu37SelectKbn = fhyo5_2Kaniinfo10P.NFhyo5_2Keisanshiki37XKbn
    End Sub

#End Region

End Class
